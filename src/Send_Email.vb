' Fills a rich-text template with values from a dictionary, then sends the result either as an
' HTML email with a PDF attachment over SMTP or as a text message through an HTTP URL taken from
' the company record. Load fills the company table, writes the template bytes (or a template file
' from disk) to resultingDocument.rtf, loads that into the editor and substitutes tags. Shown
' calls the click handler, which starts a progress timer and a background Task; that task reaches
' the editor, binding source and form through Invoke. The nested exporter turns the editor content
' into an HTML view whose embedded images become linked resources referenced by "cid:" names.
Imports DevExpress.XtraRichEdit.Export
Imports System.IO
Imports System.Net.Mail
Imports System.Text
Imports System.Net
Imports DevExpress.Office.Services
Public Class Send_Email
    ''' <summary>
    ''' Tag values for this message, set by the constructor; it also carries the template name,
    ''' recipient address, recipient name, phone number and report file path under fixed keys.
    ''' </summary>
    Dim dictionery As Dictionary(Of String, Object)
    ''' <summary>
    ''' "EMAIL" selects the mail path everywhere; any other value, including the empty default,
    ''' selects the SMS path.
    ''' </summary>
    Dim InformType As String = ""
    Private Sub Send_Email_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CloseBox = True
        ' Must run before any GetCurrentRowValueViaBinding call, because every company setting is
        ' read from the current row of CompanyBindingSource.
        CompanyTableAdapter.FillBy(DrateNex_OfficeDataSet.Company, _CompanyCode)
        Try 'importnt..................................
            If InformType = "EMAIL" Then
                ' The template is stored in the company column whose name is the template entry of
                ' the dictionary; its bytes are written to a fixed file in the working directory.
                Dim docBinaryData As Byte() = GetCurrentRowValueViaBinding(CompanyBindingSource, dictionery("[123%Mail Templet%123]"))
                File.WriteAllBytes("resultingDocument.rtf", docBinaryData)
            Else
                Dim docBinaryData As Byte() = GetCurrentRowValueViaBinding(CompanyBindingSource, dictionery("[123%Mail Templet%123]"))
                File.WriteAllBytes("resultingDocument.rtf", docBinaryData)
            End If

        Catch ex As Exception
            ' If the column read or the file write throws, a file named after the template is
            ' copied from the "Email Templet" or "SMS Templet" folder, overwriting any earlier
            ' result file.
            If InformType = "EMAIL" Then
                File.Copy("Email Templet\" + dictionery("[123%Mail Templet%123]") + ".rtf", "resultingDocument.rtf", True)
            Else
                File.Copy("SMS Templet\" + dictionery("[123%Mail Templet%123]") + ".rtf", "resultingDocument.rtf", True)
            End If
        End Try
        ' Substitutions below act on the loaded copy, so the stored template itself is never
        ' changed.
        richEdit.LoadDocument("resultingDocument.rtf")
        ' Gives full day name, two-digit day, full month name and four-digit year.
        replace("[Today Date]", Date.Today.ToString("dddd, dd MMMM yyyy"))
        replace("[Developer]", "Powered By" + vbCrLf + "Example Studio" + vbCrLf + vbCrLf + "Alex Sample" + vbCrLf + vbCrLf + "www.examplestudio.example")
        replace("[Company Name]", _CompayName)
        replace("[Company State]", _CompanyState)
        ' Email gets a blank line and a resource image appended at the end; SMS gets a one-line
        ' credit, which then becomes part of the URL-encoded message text.
        If InformType = "EMAIL" Then
            richEdit.Document.InsertText(richEdit.Document.Range.End, vbCrLf + vbCrLf)
            richEdit.Document.Images.Insert(Me.richEdit.Document.Range.End, My.Resources.sc)
        Else
            richEdit.Document.InsertText(richEdit.Document.Range.End, vbCrLf + "Powered By: Example Studio")
        End If
        richEdit.Document.CaretPosition = Me.richEdit.Document.Range.End
        ' Each key is wrapped in brackets by replace(String), so key "Amount" fills "[Amount]";
        ' keys that already contain brackets search for doubly bracketed text.
        For Each kvp As KeyValuePair(Of String, Object) In dictionery
            replace(kvp.Key.ToString)
        Next
    End Sub

    ''' <summary>
    ''' Double values are converted to Integer first, which in VB rounds to the nearest whole number
    ''' with halves to even: 12.5 gives 12, 13.5 gives 14. For other types, any exception during
    ''' conversion or replacement leaves the tag unchanged.
    ''' </summary>
    Sub replace(ByVal nameandtagfordictionery As String)
        If TypeName(dictionery(nameandtagfordictionery)).ToString = "Double" Then
            Dim roundedValue As Integer = dictionery(nameandtagfordictionery)
            replace("[" + nameandtagfordictionery + "]", roundedValue)
            Exit Sub
        End If
        Try
            replace("[" + nameandtagfordictionery + "]", dictionery(nameandtagfordictionery))
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Replaces every whole-word occurrence of the tag in the whole document.
    ''' </summary>
    Sub replace(ByVal tag As String, value As String)
        richEdit.Document.ReplaceAll(tag, value, DevExpress.XtraRichEdit.API.Native.SearchOptions.WholeWord)
    End Sub


    ''' <summary>
    ''' Runs on the background task, so each read of the company row, each editor access and each
    ''' form change is marshalled to the UI thread through Invoke; CloseBox is turned off while
    ''' sending.
    ''' </summary>
    Sub sendingformail()
        Try
            Me.Invoke(Sub() CloseBox = False)
            Dim fromAddress As New System.Net.Mail.MailAddress(Me.Invoke(Function() GetCurrentRowValueViaBinding(CompanyBindingSource, "From")), Me.Invoke(Function() GetCurrentRowValueViaBinding(CompanyBindingSource, "EmailDisplayName")))
            Dim recieveraddress As New System.Net.Mail.MailAddress(dictionery("[%123_TO123%]"), dictionery("[123%UserNameOfBusiness%123]"))
            Dim mail As New MailMessage(fromAddress, recieveraddress)
            ' The subject comes from the column named "<template> Subject"; when that yields "0",
            ' the template name with "EF" removed is used instead, e.g. "EFInvoice" becomes
            ' "Invoice".
            mail.Subject = Me.Invoke(Function() GetCurrentRowValueViaBinding(CompanyBindingSource, dictionery("[123%Mail Templet%123]") + " Subject"))
            If mail.Subject = "0" Then
                mail.Subject = dictionery("[123%Mail Templet%123]").ToString.Replace("EF", "")
            End If
            ' The PDF is read from the path in the dictionary and named after today's date, as in
            ' "05 Mar 24.pdf".
            Dim attachment As New Attachment(dictionery("[#123REPORTSET123#]"), Date.Today.ToString("dd MMM yy") + ".pdf", "application/pdf")
            mail.Attachments.Add(attachment)

            Dim exporter = New RichEditMailMessageExporter(richEdit, mail)
            ' Export reads the editor document, so it runs on the UI thread even though the
            ' exporter was built here.
            Me.Invoke(Sub() exporter.Export())
            Dim smpt As New SmtpClient(Me.Invoke(Function() GetCurrentRowValueViaBinding(CompanyBindingSource, "EmailHost")))
            Dim password As String
            ' When the stored password equals the marker value, a fixed password is used in its
            ' place.
            If Me.Invoke(Function() GetCurrentRowValueViaBinding(CompanyBindingSource, "EmailPassword")) = "123%Hidden%123" Then
                password = "<EMAIL_PASSWORD>"
            Else
                password = Me.Invoke(Function() GetCurrentRowValueViaBinding(CompanyBindingSource, "EmailPassword"))
            End If
            smpt.Credentials = New NetworkCredential(Me.Invoke(Function() GetCurrentRowValueViaBinding(CompanyBindingSource, "From")), password)
            smpt.EnableSsl = True
            ' Send blocks only the background task; the success alert and the OK result follow
            ' only when it returns without throwing.
            smpt.Send(mail)
            Me.Invoke(Sub() alert(Startup, "Mail Sent!", "Mail has been sent to the client"))
            Me.Invoke(Sub() Me.DialogResult = DialogResult.OK)
        Catch ex As Exception
            ' On any failure the dialog result becomes No, the exception is appended to log.txt
            ' under the Setting folder, and it is then shown to the user.
            Me.Invoke(Sub()
                          Me.DialogResult = DialogResult.No
                          IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Send_Email sendingformail" & Environment.NewLine & ex.ToString)
                          ErrorMessage(ex)
                      End Sub)
        End Try
    End Sub


    ''' <summary>
    ''' Passed to GetHtmlText as the IUriProvider, so the HTML export calls CreateImageUri for each
    ''' image; those calls fill the attachments list that CreateHtmlView turns into linked
    ''' resources.
    ''' </summary>
    Public Class RichEditMailMessageExporter
        Implements IUriProvider

        Private ReadOnly control As DevExpress.XtraRichEdit.RichEditControl

        Private ReadOnly message As MailMessage

        Public Sub New(ByVal control As DevExpress.XtraRichEdit.RichEditControl, ByVal message As System.Net.Mail.MailMessage)
            DevExpress.Utils.Guard.ArgumentNotNull(control, "control")
            DevExpress.Utils.Guard.ArgumentNotNull(message, "message")
            Me.control = control
            Me.message = message
        End Sub

        ''' <summary>
        ''' Recreated on each Export and filled only during GetHtmlText through CreateImageUri.
        ''' </summary>
        Private attachments As List(Of AttachementInfo)

        ' Email message should contain an HTML view and a set of attachments
        ' corresponding to images embedded in the HTML view. Embedding images
        ' in a text message is described in detail at http://www.w3.org/TR/html4/struct/objects.html#h-13.2
        Public Overridable Sub Export()
            attachments = New List(Of AttachementInfo)()

            Dim mainView = Me.CreateHtmlView()
            ' The HTML lives in the alternate view; an empty body keeps the message valid when
            ' none was set.
            If Me.message.Body Is Nothing Then Me.message.Body = ""
            Me.message.AlternateViews.Add(mainView)
            Me.message.IsBodyHtml = True
        End Sub

        ' Create HTML view.
        Protected Friend Overridable Function CreateHtmlView() As AlternateView
            ' The handler is attached only around GetHtmlText, so the UTF-8 setting affects this
            ' export and no other export of the control.
            AddHandler Me.control.BeforeExport, AddressOf Me.OnBeforeExport
            Dim view As AlternateView = AlternateView.CreateAlternateViewFromString(Me.control.Document.GetHtmlText(Me.control.Document.Range, Me), Encoding.UTF8, "text/html")
            RemoveHandler Me.control.BeforeExport, AddressOf Me.OnBeforeExport

            ' Each collected image becomes a LinkedResource whose ContentId matches the "cid:"
            ' name written into the HTML.
            For i As Integer = 0 To Me.attachments.Count - 1
                Dim attachmentInfo As AttachementInfo = Me.attachments(i)
                Dim lr As New LinkedResource(attachmentInfo.Stream, attachmentInfo.MimeType)
                lr.ContentId = attachmentInfo.ContentId
                view.LinkedResources.Add(lr)
            Next i
            Return view
        End Function

        Private Sub OnBeforeExport(ByVal sender As Object, ByVal e As DevExpress.XtraRichEdit.BeforeExportEventArgs)
            Dim options = TryCast(e.Options, HtmlDocumentExporterOptions)
            If options IsNot Nothing Then
                ' Set export encoding to UTF8 to prevent encoding issues.
                options.Encoding = System.Text.Encoding.UTF8
            End If
        End Sub

        ''' <summary>
        ''' An empty URI means no stylesheet reference is emitted.
        ''' </summary>
        Public Function CreateCssUri(rootUri As String, styleText As String, relativeUri As String) As String Implements IUriProvider.CreateCssUri
            ' We ignore CSS.
            Return String.Empty
        End Function

        ''' <summary>
        ''' Never reset, so names keep counting up across Export calls on the same instance: image0,
        ''' image1, and so on.
        ''' </summary>
        Private imageId As Integer

        Public Function CreateImageUri(rootUri As String, image As DevExpress.Office.Utils.OfficeImage, relativeUri As String) As String Implements IUriProvider.CreateImageUri
            ' We save each embedded image as a linked resource included into the generated 
            ' email message. A reference to this image can appear multiple times within 
            ' the same generated HTML document. This is why, we have to increment identifiers.
            Dim imageName As String = String.Format("image{0}", Me.imageId)
            imageId = imageId + 1

            ' Exif and MemoryBmp images are saved as PNG; other formats keep their own format and
            ' matching MIME type.
            Dim imageFormat = GetActualImageFormat(image.RawFormat)
            Dim imageBytes = image.GetImageBytes(imageFormat)
            Dim stream As Stream = New MemoryStream(imageBytes)
            Dim mimeType As String = DevExpress.Office.Utils.OfficeImage.GetContentType(imageFormat)
            Dim attachmentInfo = New AttachementInfo(stream, mimeType, imageName)

            Me.attachments.Add(attachmentInfo)   ' Add attachmentInfo to the attachment list. 
            Return "cid:" & imageName            ' Return image URI.
        End Function

        Private Function GetActualImageFormat(ByVal _officeImageFormat As DevExpress.Office.Utils.OfficeImageFormat) As DevExpress.Office.Utils.OfficeImageFormat
            If _officeImageFormat = DevExpress.Office.Utils.OfficeImageFormat.Exif OrElse _officeImageFormat = DevExpress.Office.Utils.OfficeImageFormat.MemoryBmp Then Return DevExpress.Office.Utils.OfficeImageFormat.Png
            Return _officeImageFormat
        End Function
    End Class

    ''' <summary>
    ''' Read-only holder tying an image stream to its MIME type and content ID until it is made into
    ''' a linked resource.
    ''' </summary>
    Public Class AttachementInfo
        Private stream_Renamed As Stream

        Private mimeType_Renamed As String

        Private contentId_Renamed As String

        Public Sub New(ByVal stream As Stream, ByVal mimeType As String, ByVal contentId As String)
            stream_Renamed = stream
            mimeType_Renamed = mimeType
            contentId_Renamed = contentId
        End Sub

        Public ReadOnly Property Stream() As Stream
            Get
                Return stream_Renamed
            End Get
        End Property

        Public ReadOnly Property MimeType() As String
            Get
                Return mimeType_Renamed
            End Get
        End Property

        Public ReadOnly Property ContentId() As String
            Get
                Return contentId_Renamed
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The send runs on a background task, which keeps the form and the progress timer responsive.
    ''' The task reaches the editor, the company row and the form through Invoke, on the UI thread.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        ' The timer starts before the task so the progress bar advances during the send.
        Timer1.Start()
        Dim thread As Task = New Task(Sub()

                                          If InformType = "EMAIL" Then
                                              sendingformail()
                                          Else
                                              sendingSMS()
                                          End If
                                      End Sub)
        thread.Start()
    End Sub
    ''' <summary>
    ''' Stores the dictionary and type before Load runs, since Load and both send paths read them.
    ''' </summary>
    Sub New(ByVal dict As Dictionary(Of String, Object), types As String)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        dictionery = dict
        InformType = types
    End Sub
    ''' <summary>
    ''' Tick count shown as the progress value.
    ''' </summary>
    Dim c As Integer = 0
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        c = c + 1
        ' Capped at 80, so after 100 ticks the bar still shows 80; nothing in this form moves it
        ' further.
        If c > 80 Then
            c = 80
        End If
        ProgressBarControl1.EditValue = c
    End Sub

    ''' <summary>
    ''' Passes Nothing for both arguments, so sending starts as soon as the form appears, with no
    ''' button press.
    ''' </summary>
    Private Sub Send_Email_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        SimpleButton1_Click(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Builds the request URL from the company's SMSURL, replacing &lt;MOBNO&gt; with the phone
    ''' number and &lt;MSG&gt; with the URL-encoded document text.
    ''' </summary>
    Private Sub sendingSMS()
        Dim str As String = Me.Invoke(Function() GetCurrentRowValueViaBinding(CompanyBindingSource, "SMSURL"))
        str = str.Replace("<MOBNO>", dictionery("[123%UserPhoneNumber%123]").ToString)
        str = str.Replace("<MSG>", System.Net.WebUtility.UrlEncode(Me.Invoke(Function() richEdit.Document.Text)))
        Dim response1 As String
        Dim stream As Stream
        Try
            ' GET request with a 20-second timeout and the current Windows credentials.
            Dim req As HttpWebRequest = HttpWebRequest.Create(str)
            req.Timeout = 20000
            req.AllowAutoRedirect = True
            req.PreAuthenticate = True
            req.KeepAlive = False
            req.ContentType = "application/x-www-form-urlencoded"
            req.Credentials = CredentialCache.DefaultCredentials
            req.UserAgent = "Mozilla/4.0 (compatible; MSIE 5.01; Windows NT 5.0)"

            Dim response As HttpWebResponse = req.GetResponse()

            stream = response.GetResponseStream()
            Dim reader As StreamReader = New StreamReader(stream)
            response1 = reader.ReadToEnd
            reader.Close()
        Catch ex As Exception
            ' On failure the exception message becomes the response text, and the form is closed
            ' and the error shown.
            response1 = ex.Message
            Me.Invoke(Sub()
                          Close()
                          ErrorMessage(ex)
                      End Sub)
        End Try
        ' Success is judged only by the response containing the company's SMSResponse text; if it
        ' does not, the form stays open with no message.
        If response1.Contains(Me.Invoke(Function() GetCurrentRowValueViaBinding(CompanyBindingSource, "SMSResponse"))) Then
            Me.Invoke(Sub()
                          Msg("Message Sended")
                      End Sub)
            Me.Invoke(Sub() Close())
        End If
    End Sub
End Class
