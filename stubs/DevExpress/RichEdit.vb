' Stand-in for DevExpress.XtraRichEdit (not available here): a rich text editor on the Windows Forms
' RichTextBox with the document calls the mailers use (load/save RTF or text, insert, replace, HTML body).
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports DevExpress.XtraRichEdit.API.Native

Namespace DevExpress.XtraRichEdit
    Public Enum DocumentFormat
        Undefined
        PlainText
        Rtf
        Html
        OpenXml
        Doc
    End Enum

    Public Enum RichEditViewType
        Simple
        Draft
        PrintLayout
    End Enum

    Public Enum RichEditRulerVisibility
        Auto
        Visible
        Hidden
    End Enum

    Public Class BeforeExportEventArgs
        Inherits EventArgs
        Public ReadOnly Property Options As Object
        Public Sub New(options As Object)
            Me.Options = options
        End Sub
    End Class
    Public Delegate Sub BeforeExportEventHandler(sender As Object, e As BeforeExportEventArgs)

    Public Class RichEditAppearance
        Public ReadOnly Property Text As New DevExpress.Utils.AppearanceObject
    End Class

    Public Class RulerOptions
        Public Property Visibility As RichEditRulerVisibility
    End Class

    Public Class RichEditControlOptions
        Public ReadOnly Property VerticalRuler As New RulerOptions
        Public ReadOnly Property HorizontalRuler As New RulerOptions
    End Class

    Public Class RichEditView
        Public Property ZoomFactor As Single = 1
    End Class

    ''' <summary>Converts between RTF and plain text without a control.</summary>
    Public NotInheritable Class RtfText
        Private Sub New()
        End Sub

        Public Shared Function ToPlain(rtf As String) As String
            If String.IsNullOrEmpty(rtf) OrElse Not rtf.TrimStart.StartsWith("{\rtf") Then Return If(rtf, "")
            Try
                Using rb As New RichTextBox
                    rb.Rtf = rtf
                    Return rb.Text
                End Using
            Catch ex As Exception
                Dim s = Regex.Replace(rtf, "\\par[d]?", vbLf)
                s = Regex.Replace(s, "\{\\\*[^{}]*\}|\\[a-z]+-?\d* ?|[{}]", "")
                Return s.Trim
            End Try
        End Function

        Public Shared Function FromPlain(text As String) As String
            Dim sb As New StringBuilder("{\rtf1\ansi\deff0{\fonttbl{\f0 Segoe UI;}}\f0\fs20 ")
            For Each ch In If(text, "")
                Select Case ch
                    Case "\"c, "{"c, "}"c : sb.Append("\"c).Append(ch)
                    Case ControlChars.Lf : sb.Append("\par ")
                    Case ControlChars.Cr
                    Case Else
                        If AscW(ch) > 127 Then sb.Append("\u").Append(AscW(ch)).Append("?"c) Else sb.Append(ch)
                End Select
            Next
            Return sb.Append("}").ToString
        End Function
    End Class

    ''' <summary>A rich text editor (RichTextBox) exposing a small document API.</summary>
    Public Class RichEditControl
        Inherits RichTextBox
        Implements ISupportInitialize

        Public ReadOnly Property Document As Document
        Public ReadOnly Property Options As New RichEditControlOptions
        Public ReadOnly Property ActiveView As New RichEditView
        Public Property ActiveViewType As RichEditViewType
        Public Property SpellChecker As Object
        Public Property MenuManager As Object
        Public Property ShowCaretInReadOnly As Boolean
        Public Property LayoutUnit As Integer
        Public Property Views As Object
        Public ReadOnly Property Appearance As New RichEditAppearance
        Public Event BeforeExport As BeforeExportEventHandler
        Public Event DocumentLoaded As EventHandler
        Friend FileName As String

        ''' <summary>
        ''' RichEditControl is a Windows Forms RichTextBox here, so it has no page layout, tables or
        ''' headers. ActiveViewType, the ruler Options, SpellChecker and ActiveView.ZoomFactor are
        ''' only stored and change nothing on screen. In the DevExpress control, each of these
        ''' changes the view.
        ''' </summary>
        Public Sub New()
            Document = New Document(Me)
        End Sub

        Public ReadOnly Property DpiX As Single
            Get
                Using g = CreateGraphics() : Return g.DpiX : End Using
            End Get
        End Property

        Public ReadOnly Property DpiY As Single
            Get
                Using g = CreateGraphics() : Return g.DpiY : End Using
            End Get
        End Property

        ''' <summary>
        ''' Only a ".rtf" extension selects RTF here. Any other file, including .docx or .html files
        ''' that the DevExpress control can open, is read as plain text unless its content begins
        ''' with {\rtf.
        ''' </summary>
        Public Shadows Function LoadDocument(path As String) As Boolean
            Return LoadDocument(path, If(IO.Path.GetExtension(path).ToLowerInvariant = ".rtf", DocumentFormat.Rtf, DocumentFormat.PlainText))
        End Function

        Public Shadows Function LoadDocument(path As String, format As DocumentFormat) As Boolean
            Dim content = File.ReadAllText(path)
            If format = DocumentFormat.Rtf OrElse content.TrimStart.StartsWith("{\rtf") Then
                Try
                    Rtf = content
                Catch ex As Exception
                    Text = RtfText.ToPlain(content)
                End Try
            Else
                Text = content
            End If
            FileName = path
            Document.Images.Clear()
            RaiseEvent DocumentLoaded(Me, EventArgs.Empty)
            Return True
        End Function

        ''' <summary>
        ''' Unlike the path overload, this overload does not raise DocumentLoaded, clear Images or
        ''' set FileName. It reads every format other than Rtf, including Html and OpenXml, as plain
        ''' text rather than parsing it as DevExpress does.
        ''' </summary>
        Public Shadows Function LoadDocument(stream As Stream, format As DocumentFormat) As Boolean
            Using rd As New StreamReader(stream)
                Dim content = rd.ReadToEnd
                If format = DocumentFormat.Rtf Then Rtf = content Else Text = content
            End Using
            Return True
        End Function

        ''' <summary>
        ''' Without a FileName this does nothing, whereas the DevExpress control falls back to its
        ''' Save As dialog.
        ''' </summary>
        Public Sub SaveDocument()
            If Not String.IsNullOrEmpty(FileName) Then SaveDocument(FileName, If(FileName.EndsWith(".rtf", StringComparison.OrdinalIgnoreCase), DocumentFormat.Rtf, DocumentFormat.PlainText))
        End Sub

        ''' <summary>
        ''' OpenXml, Doc and every other format except Html and Rtf are written here as UTF-8 plain
        ''' text, so no .docx or .doc file is produced as DevExpress would. RTF is written as ASCII,
        ''' which relies on the RichTextBox escaping any non-ASCII characters in its Rtf output.
        ''' </summary>
        Public Sub SaveDocument(path As String, format As DocumentFormat)
            If format = DocumentFormat.Html Then
                File.WriteAllText(path, Document.GetHtmlText(Document.Range, Nothing), Encoding.UTF8)
            ElseIf format = DocumentFormat.Rtf Then
                File.WriteAllText(path, Rtf, Encoding.ASCII)
            Else
                File.WriteAllText(path, Text, Encoding.UTF8)
            End If
        End Sub

        Public Sub SaveDocument(stream As Stream, format As DocumentFormat)
            Dim b = If(format = DocumentFormat.Rtf, Encoding.ASCII.GetBytes(Rtf), Encoding.UTF8.GetBytes(Text))
            stream.Write(b, 0, b.Length)
        End Sub

        Public Sub CreateNewDocument()
            Clear()
            Document.Images.Clear()
        End Sub

        Public Function GetPositionFromPoint(p As PointF) As DocumentPosition
            Dim px = DevExpress.Office.Utils.Units.DocumentsToPixels(New Point(CInt(p.X), CInt(p.Y)), DpiX, DpiY)
            Return New DocumentPosition(GetCharIndexFromPosition(px))
        End Function

        Public Function GetBoundsFromPosition(pos As DocumentPosition) As Rectangle
            Dim p = GetPositionFromCharIndex(pos.ToInt())
            Dim h = Font.Height
            Return DevExpress.Office.Utils.Units.PixelsToDocuments(New Rectangle(p.X, p.Y, 1, h), DpiX, DpiY)
        End Function

        Friend Sub OnBeforeExport(options As Object)
            RaiseEvent BeforeExport(Me, New BeforeExportEventArgs(options))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A document without a window, for merge and export.</summary>
    Public Class RichEditDocumentServer
        Implements IDisposable
        ''' <summary>
        ''' This server wraps a full RichEditControl, so it creates a Windows Forms control. The
        ''' DevExpress document server has no user interface at all.
        ''' </summary>
        Private ReadOnly _box As New RichEditControl
        Public ReadOnly Property Document As Document
            Get
                Return _box.Document
            End Get
        End Property
        Public Property Text As String
            Get
                Return _box.Text
            End Get
            Set(v As String)
                _box.Text = v
            End Set
        End Property
        Public Property RtfText As String
            Get
                Return _box.Rtf
            End Get
            Set(v As String)
                _box.Rtf = v
            End Set
        End Property
        Public Function LoadDocument(path As String) As Boolean
            Return _box.LoadDocument(path)
        End Function
        Public Sub SaveDocument(path As String, format As DocumentFormat)
            _box.SaveDocument(path, format)
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            _box.Dispose()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.Export
    Public Class HtmlDocumentExporterOptions
        Public Property Encoding As Encoding = Encoding.UTF8
        Public Property ExportRootTag As Integer
        Public Property CssPropertiesExportType As Integer
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.API.Native
    <Flags>
    Public Enum SearchOptions
        None = 0
        CaseSensitive = 1
        WholeWord = 2
    End Enum

    Public Class DocumentPosition
        Private ReadOnly _pos As Integer
        Public Sub New(pos As Integer)
            _pos = pos
        End Sub
        Public Function ToInt() As Integer
            Return _pos
        End Function
        Public Overrides Function ToString() As String
            Return _pos.ToString
        End Function
    End Class

    Public Class DocumentRange
        Public ReadOnly Property Start As DocumentPosition
        Public ReadOnly Property [End] As DocumentPosition
        Public ReadOnly Property Length As Integer
        Public Sub New(start As Integer, length As Integer)
            Me.Start = New DocumentPosition(start)
            Me.End = New DocumentPosition(start + length)
            Me.Length = length
        End Sub
    End Class

    Public Class DocumentImage
        Public ReadOnly Property Image As Image
        Public ReadOnly Property Position As Integer
        Public Sub New(image As Image, position As Integer)
            Me.Image = image : Me.Position = position
        End Sub
    End Class

    Public Class DocumentImageCollection
        Inherits List(Of DocumentImage)
        Public Overloads Function Insert(pos As DocumentPosition, image As Image) As DocumentImage
            Dim d As New DocumentImage(image, pos.ToInt())
            Add(d)
            Return d
        End Function
        Public Overloads Function Append(image As Image) As DocumentImage
            Dim d As New DocumentImage(image, Integer.MaxValue)
            Add(d)
            Return d
        End Function
    End Class

    ''' <summary>The document of a RichEditControl; images inserted are kept beside the text for export.</summary>
    Public Class Document
        Private ReadOnly _box As DevExpress.XtraRichEdit.RichEditControl
        ''' <summary>
        ''' Images are kept in this side list beside the text. They are not shown in the editor and
        ''' are not saved to RTF or text, and only GetHtmlText writes them out. DevExpress instead
        ''' inserts pictures into the document content itself.
        ''' </summary>
        Public ReadOnly Property Images As New DocumentImageCollection

        Friend Sub New(box As DevExpress.XtraRichEdit.RichEditControl)
            _box = box
        End Sub

        Public ReadOnly Property Range As DocumentRange
            Get
                Return New DocumentRange(0, _box.TextLength)
            End Get
        End Property

        Public Property Text As String
            Get
                Return _box.Text
            End Get
            Set(v As String)
                _box.Text = v
            End Set
        End Property

        Public Property RtfText As String
            Get
                Return _box.Rtf
            End Get
            Set(v As String)
                _box.Rtf = v
            End Set
        End Property

        Public Property CaretPosition As DocumentPosition
            Get
                Return New DocumentPosition(_box.SelectionStart)
            End Get
            Set(v As DocumentPosition)
                _box.SelectionStart = Math.Min(v.ToInt(), _box.TextLength)
                _box.SelectionLength = 0
            End Set
        End Property

        Public Function InsertText(pos As DocumentPosition, text As String) As DocumentRange
            Dim p = Math.Min(pos.ToInt(), _box.TextLength)
            _box.SelectionStart = p
            _box.SelectionLength = 0
            _box.SelectedText = If(text, "").Replace(vbCrLf, vbLf)
            Return New DocumentRange(p, _box.SelectionStart - p)
        End Function

        Public Function AppendText(text As String) As DocumentRange
            Return InsertText(Range.End, text)
        End Function

        Private Shared Function Pattern(find As String, options As SearchOptions) As Regex
            Dim p = Regex.Escape(find)
            If (options And SearchOptions.WholeWord) <> 0 Then
                If Char.IsLetterOrDigit(find.First) Then p = "\b" & p
                If Char.IsLetterOrDigit(find.Last) Then p &= "\b"
            End If
            Return New Regex(p, If((options And SearchOptions.CaseSensitive) <> 0, RegexOptions.None, RegexOptions.IgnoreCase))
        End Function

        ''' <summary>Replaces every match in place, keeping the formatting around it.</summary>
        Public Function ReplaceAll(find As String, replaceWith As String, options As SearchOptions) As Integer
            If String.IsNullOrEmpty(find) Then Return 0
            Dim rx = Pattern(find, options)
            Dim matches = rx.Matches(_box.Text).Cast(Of Match).Reverse.ToList
            For Each m In matches
                _box.SelectionStart = m.Index
                _box.SelectionLength = m.Length
                _box.SelectedText = If(replaceWith, "")
            Next
            Return matches.Count
        End Function

        Public Function FindAll(find As String, options As SearchOptions) As DocumentRange()
            Return FindAll(Pattern(find, options))
        End Function

        Public Function FindAll(rx As Regex) As DocumentRange()
            Return rx.Matches(_box.Text).Cast(Of Match).Select(Function(m) New DocumentRange(m.Index, m.Length)).ToArray
        End Function

        Public Function GetText(range As DocumentRange) As String
            Return _box.Text.Substring(range.Start.ToInt(), Math.Min(range.Length, _box.TextLength - range.Start.ToInt()))
        End Function

        ''' <summary>The range as an HTML body: each run keeps bold, italic, underline and colour; images go
        ''' through the URI provider (e.g. as mail attachments).</summary>
        Public Function GetHtmlText(range As DocumentRange, provider As DevExpress.Office.Services.IUriProvider) As String
            ' The HTML produced here keeps only line breaks plus bold, italic, underline and
            ' non-black colour per run. It drops font name and size, alignment and bullets, which
            ' the DevExpress HTML export keeps. BeforeExport handlers get a new options object
            ' whose settings this method never reads back.
            _box.OnBeforeExport(New DevExpress.XtraRichEdit.Export.HtmlDocumentExporterOptions)
            Dim sb As New StringBuilder("<html><head><meta charset=""utf-8""></head><body style=""font-family:'Segoe UI',Arial,sans-serif;font-size:10pt"">")
            Dim text = _box.Text
            Dim startAt = range.Start.ToInt(), endAt = Math.Min(range.End.ToInt(), text.Length)
            Dim selStart = _box.SelectionStart, selLen = _box.SelectionLength
            Dim i = startAt
            Dim imgs = Images.OrderBy(Function(x) x.Position).ToList
            While i < endAt
                If text(i) = ControlChars.Lf Then
                    AppendImages(sb, imgs, i, provider)
                    sb.Append("<br>")
                    i += 1
                    Continue While
                End If
                Dim j = i + 1
                _box.Select(i, 1)
                Dim f = _box.SelectionFont, c = _box.SelectionColor
                ' Extend the run while the formatting stays the same.
                While j < endAt AndAlso text(j) <> ControlChars.Lf
                    _box.Select(j, 1)
                    If Not Equals(_box.SelectionFont, f) OrElse _box.SelectionColor <> c Then Exit While
                    j += 1
                End While
                AppendImages(sb, imgs, i, provider)
                Dim run = text.Substring(i, j - i)
                If run = "" Then
                Else
                    Dim open = "", close = ""
                    If f IsNot Nothing Then
                        If f.Bold Then open &= "<b>" : close = "</b>" & close
                        If f.Italic Then open &= "<i>" : close = "</i>" & close
                        If f.Underline Then open &= "<u>" : close = "</u>" & close
                    End If
                    If Not c.IsEmpty AndAlso c.ToArgb <> Color.Black.ToArgb Then open &= "<span style=""color:" & ColorTranslator.ToHtml(c) & """>" : close = "</span>" & close
                    sb.Append(open).Append(Net.WebUtility.HtmlEncode(run)).Append(close)
                End If
                i = j
            End While
            AppendImages(sb, imgs, Integer.MaxValue, provider)
            _box.Select(selStart, selLen)
            Return sb.Append("</body></html>").ToString
        End Function

        Private Shared Sub AppendImages(sb As StringBuilder, imgs As List(Of DocumentImage), upTo As Integer, provider As DevExpress.Office.Services.IUriProvider)
            While imgs.Count > 0 AndAlso imgs(0).Position <= upTo
                Dim img = imgs(0).Image
                imgs.RemoveAt(0)
                If img Is Nothing Then Continue While
                Dim uri As String
                Dim oi As New DevExpress.Office.Utils.OfficeImage(img)
                If provider IsNot Nothing Then
                    uri = provider.CreateImageUri("", oi, "")
                Else
                    uri = "data:image/png;base64," & Convert.ToBase64String(oi.GetImageBytes(DevExpress.Office.Utils.OfficeImageFormat.Png))
                End If
                sb.Append("<img src=""").Append(uri).Append(""">")
            End While
        End Sub
    End Class
End Namespace

Namespace DevExpress.Office.Services
    Public Interface IUriProvider
        Function CreateCssUri(rootUri As String, styleText As String, relativeUri As String) As String
        Function CreateImageUri(rootUri As String, image As DevExpress.Office.Utils.OfficeImage, relativeUri As String) As String
    End Interface
End Namespace
