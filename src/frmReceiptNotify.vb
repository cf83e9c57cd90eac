' Fills a receipt message for one record and sends it by SMS or email, then closes itself. The
' constructor loads the record by id into SQLReceipt, which feeds GridView1, and Load creates the
' rich-text control that holds the message. When the form is shown, Senditnow runs off the UI
' thread, so every control access goes back through Invoke. It loads a template and swaps
' bracketed tags for dates, company data and every grid column's value. The text then goes into
' the SMS gateway URL, or into an SMTP message with the PDF stream attached.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Net.Mail
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security

Public Class frmReceiptNotify
    ''' <summary>
    ''' Late-bound as Object and created in Load; Senditnow relies on Load having run, which Shown
    ''' ensures.
    ''' </summary>
    Private richcontrol
    Private publicmode As NotifyMode
    ''' <summary>
    ''' PDF stream handed in by the caller; only the email path uses it, as the attachment.
    ''' </summary>
    Private PublicMEM As IO.MemoryStream = Nothing
    Private OnlyReceipt As Boolean

    ''' <summary>
    ''' Tags sit in the template in square brackets, so tag "Company Name" replaces every whole-word
    ''' "[Company Name]". The call is marshalled to the UI thread because Senditnow runs in the
    ''' background.
    ''' </summary>
    Public Sub Replace(ByVal tag As String, ByVal value As String)
        Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.ReplaceAll("[" & tag & "]", value, SearchOptions.WholeWord)))
    End Sub
    Public Sub Senditnow(ByVal Mode As NotifyMode)
        If Mode = NotifyMode.Email Then
            ' "Only Receipt" sends the PDF with no mail-merge message.
            If Not OnlyReceipt Then Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("EMAIL\EMAIL Receipt.rtf")))
            ' In Only Receipt mode the template load is skipped, so these blank lines go into the
            ' control's still-empty document.
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbNewLine & vbNewLine)))
        Else
            Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("SMS\SMS Receipt.rtf")))
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, vbNewLine)))
        End If

        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(+1).ToString("dd MMM yyyy"))
        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)

        ' Each grid column's field name is a tag. A display text of "0" counts as missing, so a
        ' column Amount showing 0 becomes "[Amount Empty]" and the gap stays visible. IIf
        ' evaluates both branches, so GetRowDisplayText runs twice per column.
        Me.Invoke(New MethodInvoker(Sub()
                                        For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
                                            Replace(col.FieldName, IIf(GetRowDisplayText(GridView1, col).ToString <> "0", GetRowDisplayText(GridView1, col), "[" & col.FieldName.ToString & " Empty]"))
                                        Next
                                    End Sub))

        ' Runs after the column loop, so if a column's field name is also Customer Name, that
        ' column's value has already replaced the tag.
        Me.Invoke(New MethodInvoker(Sub() Replace("Customer Name", GetRowDisplayText(GridView1, colUserName))))

        If Mode = NotifyMode.SMS Then
            FinalSMSSend()
        Else
            FinalEMAILSend(PublicMEM)
        End If

        ' Also reached after the send methods return early or catch a failure, so the form closes
        ' after one attempt.
        Me.Invoke(New MethodInvoker(Sub() Me.Close()))
    End Sub
    Sub New(ByVal id As Integer, ByVal mode As NotifyMode, ByVal MEM As IO.MemoryStream, Optional onlyReceipt As Boolean = False)
        InitializeComponent()

        ' The XPO provider prefix is prepended to the stored connection string. Fill runs in the
        ' constructor, before the form is shown, so the grid holds the row when sending starts.
        SQLReceipt.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SQLReceipt.Queries(0).Parameters(0).Value = id
        SQLReceipt.Fill()

        publicmode = mode
        PublicMEM = MEM
        Me.OnlyReceipt = onlyReceipt
    End Sub
    Private Sub frmExprensesNotify_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Sending starts only once the form is visible, keeping it on screen while a background
        ' thread does the work.
        SendInBackground(Me, Sub() Senditnow(publicmode))
    End Sub

    Sub FinalMAILSend()
    End Sub
    Private Sub FinalSMSSend()
        If Not My.Computer.Network.IsAvailable Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Sub
        End If

        ' A mobile value of "0" means none is stored; the user is told and no request is made.
        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colMobile))).ToString = "0" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Mobile Number not available")))
            Exit Sub
        End If

        Try
            ' Brackets and dashes are stripped, so "(12) 345-67" becomes "1234567"; spaces are
            ' kept.
            Dim s_MobileNo As String = Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colMobile))).ToString.Replace("(", "").Replace(")", "").Replace("-", "")
            ' The SMS URL template must contain <MOBNO> and <MSG>. The message text goes in
            ' escaped, so spaces, line breaks and "&" reach the gateway whole.
            Dim url As String = _SMSAPI.Replace("<MOBNO>", s_MobileNo)
            url = url.Replace("<MSG>", Uri.EscapeDataString(Me.Invoke(New Func(Of Object)(Function() richcontrol.Document.Text))))
            ' Any response GetResponse accepts counts as sent; an error status throws and lands in
            ' the Catch.
            Dim res As Net.HttpWebResponse = System.Net.HttpWebRequest.Create(url).GetResponse()
            ' Closed so the connection goes back to the pool; open ones make the third send wait.
            res.Close()
        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub() Msg("We can't send message. Because may be.." & vbNewLine & "1. Mobile number not available" & vbNewLine & "2. SMS API not specified" & vbNewLine & "3. Internet is limited")))
            Me.Invoke(New MethodInvoker(Sub() ErrorMessage(ex)))
        End Try

    End Sub
    Private Sub FinalEMAILSend(ByVal MEM As IO.MemoryStream)
        If Not My.Computer.Network.IsAvailable Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Sub
        End If

        ' An empty email cell stops the send before any message is built, and the dialog result
        ' stays unset.
        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colEmailID))) = "" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Sub
        End If

        Try
            Dim FromAddress As New System.Net.Mail.MailAddress(_From, _EmailDisplayName)
            Dim _To As New System.Net.Mail.MailAddress(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colEmailID))), Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colBusinessName))))
            Using _Msg As New MailMessage(FromAddress, _To)

                ' Adds the sender as a second recipient when copies are enabled.
                If _SendInvoiceCopyToMe Then _Msg.To.Add(_From)
                _Msg.Subject = "Receipt: " + Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colBusinessName)))

                ' Named from today's date plus ".pdf". Disposing the message at End Using disposes
                ' this attachment and, with it, the caller's stream.
                Dim Attachments As New Attachment(MEM, Date.Today.ToString("dd MMM yy") & ".pdf", System.Net.Mime.MediaTypeNames.Application.Pdf)
                _Msg.Attachments.Add(Attachments)

                ' Writes the rich text into the message body; Export runs on the UI thread because
                ' it reads the control.
                Dim html = New RichEditMailMessageExporter(richcontrol, _Msg)
                Me.Invoke(New MethodInvoker(Sub() html.Export()))

                Using smtp As New SmtpClient(_EmailHost)
                    ' Port 587 with EnableSsl upgrades the connection through STARTTLS; the From
                    ' address doubles as the login name.
                    smtp.Port = 587
                    Dim Pass As String = IIf(_EmailPassword = "123%Hidden%123", "<EMAIL_PASSWORD>", _EmailPassword)
                    smtp.Credentials = New System.Net.NetworkCredential(_From, Pass)
                    smtp.EnableSsl = True

                    smtp.Send(_Msg)
                End Using
            End Using
            ' The result is OK only after Send returns and No on any exception. The SMS path sets it
            ' only when Senditnow throws (No, from Shown).
            Me.Invoke(New MethodInvoker(Sub() Me.DialogResult = Windows.Forms.DialogResult.OK))
        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub()
                                            Me.DialogResult = Windows.Forms.DialogResult.No
                                            ErrorMessage(ex)
                                        End Sub))
        End Try


    End Sub
    Private Sub frmExprensesNotify_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        richcontrol = New DevExpress.XtraRichEdit.RichEditControl
    End Sub
End Class
