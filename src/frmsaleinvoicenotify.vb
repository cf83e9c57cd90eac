' Sends a sale invoice, or a quotation, challan or return read the same way, to the customer on
' the selected row as an email with a PDF attachment or as an SMS. The constructor points the
' query at the right table and fills the data, and Shown starts Senditnow off the UI thread.
' Senditnow loads a rich-text template into an off-screen editor and fills its bracketed tags from
' the company fields and the row's columns. It then hands the filled text to the SMS or email
' sender and closes the form. Every touch of the grid or the editor goes back through Invoke
' because the work runs on a background thread.
Imports System.Threading
Imports System.Net.Mail
Imports System.IO
Imports DevExpress.XtraRichEdit.API.Native

Public Class frmsaleinvoicenotify
    ''' <summary>
    ''' Late-bound editor, created in Load before Shown fires and never added to the form. It holds
    ''' the template that every Replace call edits.
    ''' </summary>
    Dim richcontrol As Object
    Dim publicmode As NotifyMode
    ''' <summary>
    ''' PDF stream from the caller, attached as-is. Disposing the mail message also disposes the
    ''' attachment and this stream.
    ''' </summary>
    Dim PublicMEM As MemoryStream = Nothing
    Dim OnlyReceipt As Boolean
    Dim Subject As String = "Sales Invoice"

    Sub Replace(ByVal tag As String, ByVal value As String)
        ' Only whole-word matches of "[tag]" are replaced, and every match is replaced. A tag with
        ' no value in the data stays in the text.
        Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.ReplaceAll("[" & tag & "]", value, SearchOptions.WholeWord)))
    End Sub

    Sub Senditnow(ByVal Mode As NotifyMode)
        If Mode = NotifyMode.Email Then
            ' "Only Receipt" sends the PDF with no mail-merge message.
            If Not OnlyReceipt Then Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("EMAIL\EMAIL Sale Invoice.rtf")))
            ' With OnlyReceipt set, no template is loaded, so the editor stays empty. The later
            ' tag replacements then find nothing, and the body is just the two line breaks.
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, VbCrLf + VbCrLf)))

        Else
            threading.Thread.Sleep(500)
            Me.Invoke(New MethodInvoker(Sub() richcontrol.LoadDocument("SMS\SMS Sale Invoice.rtf")))
            Me.Invoke(New MethodInvoker(Sub() richcontrol.Document.InsertText(richcontrol.Document.Range.End, VbCrLf)))


        End If

        ' Each date uses a day, short month name and four-digit year format, taken from the local
        ' clock at send time.
        Replace("Today Date", Date.Now.ToString("dd MMM yyyy"))
        Replace("Yesterday", Date.Now.AddDays(-1).ToString("dd MMM yyyy"))
        Replace("Next Day", Date.Now.AddDays(1).ToString("dd MMM yyyy"))


        Replace("Company Name", _CompayName)
        Replace("Company State", _CompanyState)
        Replace("Company Address", _CompanyAddress)

        Me.Invoke(New MethodInvoker(Sub()
                                        For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
                                            ' IIf evaluates GetRowDisplayText on both branches. A
                                            ' display text of "0" turns the tag into a visible
                                            ' marker, so a "Balance" column showing 0 writes
                                            ' "[Balance Empty]".
                                            Replace(col.FieldName, IIf(GetRowDisplayText(GridView1, col).ToString <> "0", GetRowDisplayText(GridView1, col), "[" + col.FieldName.ToString + " Empty]"))
                                        Next
                                    End Sub))

        ' Runs after the column loop, so a grid column whose FieldName is "Customer Name" would
        ' already have taken this tag.
        Me.Invoke(New MethodInvoker(Sub() Replace("Customer Name", GetRowDisplayText(GridView1, colUserName))))

        If Mode = NotifyMode.SMS Then
            FinalSMSSend()
        Else
            FinalEMAILSend(PublicMEM)
        End If
        ' The form closes whatever the outcome, and ShowDialog returns whichever DialogResult the
        ' send set.
        Me.Invoke(New MethodInvoker(Sub() Me.Close()))
    End Sub

    Public Sub New(id As Integer, mode As NotifyMode, MEM As MemoryStream, Optional document As String = "Sale Invoice", Optional onlyReceipt As Boolean = False)
        ' This call is required by the designer.
        InitializeComponent()
        ' A quotation, challan or return is read from its own table under the invoice's name, its
        ' number and date standing in the invoice's columns, so the template's tags still match.
        Dim doc As DevExpress.DataAccess.Sql.SelectQuery = SQLExpenses.Queries(0)
        ' The alias keeps the original table name, so the grid and tags still see the invoice
        ' names.
        doc.Tables(0).Alias = doc.Tables(0).Name
        doc.Tables(0).Name = document
        ' Only Quotation and Delivery_Challan change the prefix. With document "Delivery_Challan",
        ' the column "Invoice Date" is read as "Challan Date" under the alias "Invoice Date". Any
        ' other document keeps "Invoice", and the rename changes nothing.
        Dim prefix As String = If(document = "Quotation", "Quotation", If(document = "Delivery_Challan", "Challan", "Invoice"))
        For Each c In doc.Columns
            Dim col = TryCast(c.Expression, DevExpress.DataAccess.Sql.ColumnExpression)
            If col IsNot Nothing AndAlso col.Table Is doc.Tables(0) AndAlso col.ColumnName.StartsWith("Invoice ") Then
                c.Alias = col.ColumnName
                col.ColumnName = col.ColumnName.Replace("Invoice", prefix)
            End If
        Next
        ' Add any initialization after the InitializeComponent() call.
        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        ' The id selects the record through the query's first parameter. Fill runs synchronously
        ' here, before the form is shown.
        SQLExpenses.Queries(0).Parameters(0).Value = id
        SQLExpenses.Fill()
        publicmode = mode
        PublicMEM = MEM
        Me.OnlyReceipt = onlyReceipt
        ' For example, "Delivery_Challan" becomes the subject "Delivery Challan".
        If document <> "Sale Invoice" Then Subject = document.Replace("_", " ")
    End Sub


    Private Sub frmExprensesNotify_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Senditnow runs on a background thread, which is why its grid and editor calls are
        ' marshalled with Invoke.
        SendInBackground(Me, Sub() Senditnow(publicmode))
    End Sub

    Private Sub FinalSMSSend()
        If (My.Computer.Network.IsAvailable = False) Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Sub
        End If

        ' A mobile value whose text is "0" counts as having no number, and nothing is sent.
        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colMobile))).ToString = "0" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Mobile Number not available")))
            Exit Sub
        End If

        Try
            Dim mySourceString As String
            ' Parentheses and dashes are removed from the number before it goes into <MOBNO>, and
            ' the escaped document text replaces <MSG>.
            mySourceString = _SMSAPI.Replace("<MOBNO>", Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colMobile))).ToString.Replace("(", "").Replace(")", "").Replace("-", "")).Replace("<MSG>", Uri.EscapeDataString(Me.Invoke(New Func(Of Object)(Function() richcontrol.Document.Text))))
            Dim request As System.Net.HttpWebRequest

            request = System.Net.WebRequest.Create(mySourceString)

            ' Waits up to 60 seconds for the SMS gateway. The response body is never read, so only
            ' an exception counts as a failure.
            request.Timeout = 60000
            request.AllowAutoRedirect = True
            request.PreAuthenticate = True
            request.KeepAlive = False
            Dim GetResponse As System.Net.HttpWebResponse = request.GetResponse()
            ' Closed so the connection goes back to the pool; open ones make the third send wait.
            GetResponse.Close()
        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub() Msg("We can't send message. Because may be.." & vbCrLf & "1. Mobile number not available" & vbCrLf & "2. SMS API not specified" & vbCrLf & "3. Internet is limited")))
            Me.Invoke(New MethodInvoker(Sub() ErrorMessage(ex)))
        End Try

    End Sub

    Private Sub FinalEMAILSend(ByVal MEM As MemoryStream)
        If (My.Computer.Network.IsAvailable = False) Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Internet not connected, Try after connect internet")))
            Exit Sub
        End If

        ' Uses the same "0" test as the SMS path, here on the email column.
        If Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colEmailID))).ToString = "0" Then
            Me.Invoke(New MethodInvoker(Sub() Msg("Business Email address not available.")))
            Exit Sub
        End If

        Try
            Dim fromAddress As New MailAddress(_From, _EmailDisplayName)
            Dim toAddress As New MailAddress(Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colEmailID))), Me.Invoke(New Func(Of Object)(Function() GetRowValue(GridView1, colBusinessName))))

            Using mailMsg As New MailMessage(fromAddress, toAddress)

                If _SendInvoiceCopyToMe = True Then
                    ' The sender's own address is added as a second To recipient, not as Cc.
                    mailMsg.[To].Add(_From)
                End If

                mailMsg.Subject = Subject & ": " & _CompayName
                ' The attachment is named from today's date in a two-digit-year format, so two
                ' sends on one day get the same file name.
                Dim newAttachment As Attachment = New Attachment(MEM, Date.Today.ToString("dd MMM yy") + ".pdf", "application/pdf")
                mailMsg.Attachments.Add(newAttachment)

                ' The exporter turns the editor's filled document into the message body. Export
                ' runs on the UI thread because the editor was created there.
                Dim sr As New RichEditMailMessageExporter(richcontrol, mailMsg)
                Me.Invoke(New MethodInvoker(Sub() sr.Export()))

                Using mailSender As New SmtpClient(_EmailHost)
                    ' Port 587 with EnableSsl makes SmtpClient upgrade the connection with
                    ' STARTTLS before it logs in.
                    mailSender.Port = 587
                    Dim pwd As String = IIf(_EmailPassword = "123%Hidden%123", "<SMTP_PASSWORD>", _EmailPassword)
                    mailSender.Credentials = New System.Net.NetworkCredential(_From, pwd)
                    mailSender.EnableSsl = True
                    mailSender.Send(mailMsg)
                End Using
            End Using
            ' OK is set only after a successful email. The SMS path sets a result only when Senditnow
            ' throws (No, from Shown).
            Me.Invoke(New MethodInvoker(Sub() Me.DialogResult = Windows.Forms.DialogResult.OK))
        Catch ex As Exception
            Me.Invoke(New MethodInvoker(Sub()
                                            Me.DialogResult = Windows.Forms.DialogResult.No
                                            ErrorMessage(ex)
                                        End Sub))
        End Try
    End Sub

    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Created here, not in the constructor, so it belongs to the UI thread that the Invoke
        ' calls go back to.
        richcontrol = New DevExpress.XtraRichEdit.RichEditControl
    End Sub
End Class
