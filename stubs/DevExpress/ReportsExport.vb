' Stand-in for DevExpress.XtraReports printing and export (not available here): the built pages are drawn
' through System.Drawing.Printing (print, PrintPreviewDialog), PDFsharp (PDF), ClosedXML (Excel) or as text.
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports DevExpress.DataAccess.Native
Imports DevExpress.XtraPrinting
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts

Namespace DevExpress.XtraReports.UI

    Partial Public Class XtraReport
        Public Function CreatePrintDocument() As PrintDocument
            CreateDocument()
            Return New ReportPrintDocument(Me)
        End Function

        Public Sub Print()
            Print(PrinterName)
        End Sub

        ''' <summary>
        ''' When no printer is installed, this stub writes the report to a timestamped PDF in the
        ''' Printed folder beside the exe instead of printing. DevExpress does not do this; its
        ''' Print sends pages only to a printer.
        ''' </summary>
        Public Sub Print(printerName As String)
            If PrinterSettings.InstalledPrinters.Count = 0 Then
                ExportToPdf(PrintedPath(If(String.IsNullOrEmpty(DisplayName), If(String.IsNullOrEmpty(Name), [GetType]().Name, Name), DisplayName)))
                Return
            End If
            Dim d = CreatePrintDocument()
            If Not String.IsNullOrEmpty(printerName) Then d.PrinterSettings.PrinterName = printerName
            If Not PrintingSystem.ShowPrintStatusDialog Then d.PrintController = New StandardPrintController
            d.Print()
        End Sub

        ' With no printer installed, what is printed goes to a PDF in the "Printed" folder beside the exe.
        Friend Shared Function PrintedPath(title As String) As String
            Dim dir = Path.Combine(Application.StartupPath, "Printed")
            Directory.CreateDirectory(dir)
            Dim name = String.Concat(If(String.IsNullOrWhiteSpace(title), "Report", title).Split(Path.GetInvalidFileNameChars()))
            Return Path.Combine(dir, name & " " & Date.Now.ToString("yyyyMMdd-HHmmss-fff") & ".pdf")
        End Function

        Public Function PrintDialog() As DialogResult
            If PrinterSettings.InstalledPrinters.Count = 0 Then
                Print()
                Return DialogResult.OK
            End If
            Dim d = CreatePrintDocument()
            Using dlg As New PrintDialog With {.Document = d, .UseEXDialog = True}
                Dim r = dlg.ShowDialog()
                If r = DialogResult.OK Then d.Print()
                Return r
            End Using
        End Function

        Private Function PreviewForm() As Form
            If PrinterSettings.InstalledPrinters.Count = 0 Then
                CreateDocument()
                Return New ReportPreviewForm(Me)
            End If
            Dim f As New PrintPreviewDialog With {.Document = CreatePrintDocument(), .Width = 900, .Height = 700, .Text = If(DisplayName, Name), .KeyPreview = True}
            AddHandler f.KeyDown, Sub(s, e) If e.KeyCode = Keys.Escape Then f.Close()
            Return f
        End Function

        Public Sub ShowPreview()
            PreviewForm().Show()
        End Sub

        Public Sub ShowPreviewDialog()
            Using f = PreviewForm()
                f.ShowDialog()
            End Using
        End Sub

        ''' <summary>
        ''' Both ribbon variants here open the same plain preview as ShowPreview and
        ''' ShowPreviewDialog, whereas DevExpress shows a preview form with a ribbon toolbar.
        ''' </summary>
        Public Sub ShowRibbonPreview()
            ShowPreview()
        End Sub

        Public Sub ShowRibbonPreviewDialog()
            ShowPreviewDialog()
        End Sub

        Public Sub ExportToPdf(path As String)
            Using fs As New FileStream(path, FileMode.Create)
                ExportToPdf(fs)
            End Using
        End Sub

        ''' <summary>
        ''' The PdfExportOptions argument is ignored in this overload and in the stream overload
        ''' below, so settings such as compression or document metadata have no effect. DevExpress
        ''' applies them to the exported PDF.
        ''' </summary>
        Public Sub ExportToPdf(path As String, options As PdfExportOptions)
            ExportToPdf(path)
        End Sub

        Public Sub ExportToPdf(stream As Stream)
            CreateDocument()
            ReportExport.Pdf(Pages, stream)
        End Sub

        Public Sub ExportToPdf(stream As Stream, options As PdfExportOptions)
            ExportToPdf(stream)
        End Sub

        Public Sub ExportToXlsx(path As String)
            CreateDocument()
            ReportExport.Xlsx(Pages, path, If(DisplayName, Name))
        End Sub

        ''' <summary>
        ''' The XlsxExportOptions argument is ignored here, while DevExpress applies it to the
        ''' workbook it writes.
        ''' </summary>
        Public Sub ExportToXlsx(path As String, options As XlsxExportOptions)
            ExportToXlsx(path)
        End Sub

        Public Sub ExportToXlsx(stream As Stream)
            Dim tmp = IO.Path.GetTempFileName() & ".xlsx"
            ExportToXlsx(tmp)
            Dim b = File.ReadAllBytes(tmp)
            stream.Write(b, 0, b.Length)
            File.Delete(tmp)
        End Sub

        ''' <summary>Written as an .xlsx workbook: the binary .xls format has no served writer.</summary>
        Public Sub ExportToXls(path As String)
            ExportToXlsx(path)
        End Sub

        ''' <summary>
        ''' The XlsExportOptions argument is ignored, just as the format is replaced by .xlsx;
        ''' DevExpress applies these options to a binary XLS file.
        ''' </summary>
        Public Sub ExportToXls(path As String, options As XlsExportOptions)
            ExportToXlsx(path)
        End Sub

        Public Sub ExportToCsv(path As String)
            CreateDocument()
            File.WriteAllText(path, ReportExport.Delimited(Pages, ","), Encoding.UTF8)
        End Sub

        ''' <summary>
        ''' Only the Separator of CsvExportOptions is used, and the file is always written as UTF-8.
        ''' DevExpress also honors the other options, such as Encoding.
        ''' </summary>
        Public Sub ExportToCsv(path As String, options As CsvExportOptions)
            CreateDocument()
            File.WriteAllText(path, ReportExport.Delimited(Pages, If(options?.Separator, ",")), Encoding.UTF8)
        End Sub

        Public Sub ExportToCsv(stream As Stream)
            CreateDocument()
            Dim b = Encoding.UTF8.GetBytes(ReportExport.Delimited(Pages, ","))
            stream.Write(b, 0, b.Length)
        End Sub

        Public Sub ExportToText(path As String)
            CreateDocument()
            File.WriteAllText(path, ReportExport.Delimited(Pages, vbTab), Encoding.UTF8)
        End Sub

        Public Sub ExportToHtml(path As String)
            CreateDocument()
            File.WriteAllText(path, ReportExport.Html(Pages, If(DisplayName, Name)), Encoding.UTF8)
        End Sub

        Public Sub ExportToHtml(stream As Stream)
            CreateDocument()
            Dim b = Encoding.UTF8.GetBytes(ReportExport.Html(Pages, If(DisplayName, Name)))
            stream.Write(b, 0, b.Length)
        End Sub

        ''' <summary>
        ''' This stub writes plain HTML with images inlined as data URIs, not an MHT file.
        ''' DevExpress writes a MIME web archive here.
        ''' </summary>
        Public Sub ExportToMht(path As String)
            ExportToHtml(path)
        End Sub

        Public Sub ExportToImage(path As String)
            Dim ext = IO.Path.GetExtension(path).ToLowerInvariant
            Dim fmt = If(ext = ".jpg" OrElse ext = ".jpeg", Imaging.ImageFormat.Jpeg, If(ext = ".bmp", Imaging.ImageFormat.Bmp, If(ext = ".gif", Imaging.ImageFormat.Gif, If(ext = ".tif" OrElse ext = ".tiff", Imaging.ImageFormat.Tiff, Imaging.ImageFormat.Png))))
            ExportToImage(path, fmt)
        End Sub

        Public Sub ExportToImage(path As String, format As Imaging.ImageFormat)
            Using fs As New FileStream(path, FileMode.Create)
                ExportToImage(fs, format)
            End Using
        End Sub

        Public Sub ExportToImage(stream As Stream, format As Imaging.ImageFormat)
            CreateDocument()
            Using bmp = ReportExport.Image(Pages)
                bmp.Save(stream, format)
            End Using
        End Sub

        Public Sub ExportToImage(path As String, options As ImageExportOptions)
            ExportToImage(path, If(options?.Format, Imaging.ImageFormat.Png))
        End Sub

        ''' <summary>
        ''' Only the report's text, tab-separated row by row, goes into the RTF, so layout, fonts,
        ''' colors and images are lost. DevExpress exports the laid-out pages to RTF.
        ''' </summary>
        Public Sub ExportToRtf(path As String)
            CreateDocument()
            File.WriteAllText(path, DevExpress.XtraRichEdit.RtfText.FromPlain(ReportExport.Delimited(Pages, vbTab)), Encoding.ASCII)
        End Sub
    End Class

    ''' <summary>Prints the built pages, one per PrintPage.</summary>
    Public Class ReportPrintDocument
        Inherits PrintDocument
        Private ReadOnly _report As XtraReport
        Private _index As Integer

        Public Sub New(report As XtraReport)
            _report = report
            DocumentName = If(report.DisplayName, If(report.Name, "Report"))
            DefaultPageSettings.PaperSize = New PaperSize("Report", report.PageWidth, report.PageHeight)
            DefaultPageSettings.Margins = New Margins(0, 0, 0, 0)
            OriginAtMargins = False
        End Sub

        Protected Overrides Sub OnBeginPrint(e As PrintEventArgs)
            _index = 0
            MyBase.OnBeginPrint(e)
        End Sub

        Protected Overrides Sub OnPrintPage(e As PrintPageEventArgs)
            MyBase.OnPrintPage(e)
            Dim pages = _report.Pages
            If _index < pages.Count Then ReportExport.Draw(e.Graphics, pages(_index))
            _index += 1
            e.HasMorePages = _index < pages.Count
        End Sub
    End Class

    ''' <summary>Shows built pages as images; used where no printer is installed (the print preview needs one).</summary>
    Public Class ReportPreviewForm
        Inherits Form
        Private ReadOnly _bar As New ToolStrip
        Private ReadOnly _report As XtraReport

        Public Sub New(report As XtraReport)
            Me.New("Preview - " & If(report.DisplayName, If(report.Name, "Report")),
                   report.Pages.Select(Function(p) ReportExport.Image(New List(Of ReportPage) From {p})), Sub() report.PrintDialog())
            _report = report
            Dim pdf As New ToolStripButton("Export PDF")
            AddHandler pdf.Click, Sub()
                                      Using dlg As New SaveFileDialog With {.Filter = "PDF (*.pdf)|*.pdf", .FileName = If(_report.Name, "Report") & ".pdf"}
                                          If dlg.ShowDialog(Me) = DialogResult.OK Then _report.ExportToPdf(dlg.FileName)
                                      End Using
                                  End Sub
            _bar.Items.Insert(1, pdf)
            _bar.Items.Add(New ToolStripLabel(report.Pages.Count & " page(s)"))
        End Sub

        ' A window of page images with Print and Close; Escape closes it too.
        Friend Sub New(title As String, pageImages As IEnumerable(Of Image), print As Action)
            Text = title
            Width = 900 : Height = 700
            StartPosition = FormStartPosition.CenterScreen
            Dim pages As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.Gray}
            For Each bmp In pageImages
                pages.Controls.Add(New PictureBox With {.Image = bmp, .SizeMode = PictureBoxSizeMode.AutoSize, .Margin = New Padding(10)})
            Next
            Dim printItem As New ToolStripButton("Print")
            AddHandler printItem.Click, Sub() print()
            KeyPreview = True
            AddHandler KeyDown, Sub(s, e) If e.KeyCode = Keys.Escape Then Me.Close()
            Dim closeItem As New ToolStripButton("Close")
            AddHandler closeItem.Click, Sub() Me.Close()
            _bar.Items.AddRange({printItem, closeItem})
            Controls.Add(pages)
            Controls.Add(_bar)
        End Sub
    End Class

    Public Class ReportPrintTool
        Implements IDisposable

        Public ReadOnly Property Report As XtraReport
        Public Property AutoShowParametersPanel As Boolean
        Public Property PreviewForm As Form

        Public Sub New(report As XtraReport)
            Me.Report = report
        End Sub

        ''' <summary>
        ''' The printingSystem argument is dropped, and the tool always uses the report's own
        ''' PrintingSystem, while DevExpress uses the one passed in.
        ''' </summary>
        Public Sub New(report As XtraReport, printingSystem As PrintingSystem)
            Me.New(report)
        End Sub

        Public ReadOnly Property PrintingSystem As PrintingSystem
            Get
                Return Report.PrintingSystem
            End Get
        End Property

        Public Sub Print()
            Report.Print()
        End Sub

        Public Sub Print(printerName As String)
            Report.Print(printerName)
        End Sub

        Public Function PrintDialog() As Boolean?
            Return Report.PrintDialog() = DialogResult.OK
        End Function

        Public Sub ShowPreview()
            Report.ShowPreview()
        End Sub

        ''' <summary>
        ''' The lookAndFeel argument is ignored here, whereas DevExpress applies it to the preview
        ''' form.
        ''' </summary>
        Public Sub ShowPreview(lookAndFeel As Object)
            Report.ShowPreview()
        End Sub

        Public Sub ShowPreviewDialog()
            Report.ShowPreviewDialog()
        End Sub

        ''' <summary>
        ''' The owner argument is ignored, so the dialog is not parented to that window as it would
        ''' be in DevExpress.
        ''' </summary>
        Public Sub ShowPreviewDialog(owner As IWin32Window)
            Report.ShowPreviewDialog()
        End Sub

        Public Sub ShowRibbonPreview()
            Report.ShowPreview()
        End Sub

        Public Sub ShowRibbonPreviewDialog()
            Report.ShowPreviewDialog()
        End Sub

        ''' <summary>
        ''' Dispose does nothing in this stub, whereas DevExpress's ReportPrintTool releases its
        ''' preview form and printing resources here.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>Draws and exports built pages. Units are hundredths of an inch.</summary>
    Public NotInheritable Class ReportExport
        Private Sub New()
        End Sub

        Private Shared Function Format(a As TextAlignment, wrap As Boolean) As StringFormat
            Dim f As New StringFormat
            Dim n = a.ToString
            f.Alignment = If(n.EndsWith("Center"), StringAlignment.Center, If(n.EndsWith("Right"), StringAlignment.Far, StringAlignment.Near))
            f.LineAlignment = If(n.StartsWith("Middle"), StringAlignment.Center, If(n.StartsWith("Bottom"), StringAlignment.Far, StringAlignment.Near))
            If Not wrap Then f.FormatFlags = StringFormatFlags.NoWrap
            f.Trimming = StringTrimming.Character
            Return f
        End Function

        Private Shared Function Inner(b As ReportBrick) As RectangleF
            Return New RectangleF(b.Rect.X + b.Padding.Left, b.Rect.Y + b.Padding.Top, Math.Max(0, b.Rect.Width - b.Padding.Left - b.Padding.Right), Math.Max(0, b.Rect.Height - b.Padding.Top - b.Padding.Bottom))
        End Function

        ''' <summary>Where an image goes inside its box for a sizing mode.</summary>
        Public Shared Function ImageRect(img As Image, r As RectangleF, mode As ImageSizeMode) As RectangleF
            Dim w = img.Width * 100.0F / If(img.HorizontalResolution > 0, img.HorizontalResolution, 96)
            Dim h = img.Height * 100.0F / If(img.VerticalResolution > 0, img.VerticalResolution, 96)
            Select Case mode
                Case ImageSizeMode.StretchImage, ImageSizeMode.Cover : Return r
                Case ImageSizeMode.ZoomImage, ImageSizeMode.Squeeze
                    Dim s = Math.Min(r.Width / w, r.Height / h)
                    If mode = ImageSizeMode.Squeeze Then s = Math.Min(1, s)
                    Return New RectangleF(r.X + (r.Width - w * s) / 2, r.Y + (r.Height - h * s) / 2, w * s, h * s)
                Case ImageSizeMode.CenterImage : Return New RectangleF(r.X + (r.Width - w) / 2, r.Y + (r.Height - h) / 2, w, h)
                Case Else : Return New RectangleF(r.X, r.Y, w, h)
            End Select
        End Function

        Private Shared Function Dash(s As BorderDashStyle) As Drawing2D.DashStyle
            Select Case s
                Case BorderDashStyle.Dash : Return Drawing2D.DashStyle.Dash
                Case BorderDashStyle.Dot : Return Drawing2D.DashStyle.Dot
                Case BorderDashStyle.DashDot : Return Drawing2D.DashStyle.DashDot
                Case BorderDashStyle.DashDotDot : Return Drawing2D.DashStyle.DashDotDot
            End Select
            Return Drawing2D.DashStyle.Solid
        End Function

        Public Shared Sub Draw(g As Graphics, page As ReportPage)
            g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias
            For Each b In page.Bricks
                Dim r = b.Rect
                If Not b.BackColor.IsEmpty AndAlso b.BackColor.A > 0 AndAlso b.Kind <> "shape" Then
                    Using br As New SolidBrush(b.BackColor) : g.FillRectangle(br, r) : End Using
                End If
                Select Case b.Kind
                    Case "text"
                        If Not String.IsNullOrEmpty(b.Text) Then
                            Using br As New SolidBrush(b.ForeColor), f = Format(b.Alignment, b.WordWrap)
                                g.DrawString(b.Text, b.Font, br, Inner(b), f)
                            End Using
                        End If
                    Case "image"
                        If b.Image IsNot Nothing Then
                            Dim st = g.Save()
                            g.SetClip(r)
                            g.DrawImage(b.Image, ImageRect(b.Image, r, b.Sizing))
                            g.Restore(st)
                        End If
                    Case "line"
                        Using p As New Pen(b.ForeColor, Math.Max(1, b.LineWidth)) With {.DashStyle = b.LineStyle}
                            If r.Width >= r.Height Then g.DrawLine(p, r.Left, r.Top + r.Height / 2, r.Right, r.Top + r.Height / 2) Else g.DrawLine(p, r.Left + r.Width / 2, r.Top, r.Left + r.Width / 2, r.Bottom)
                        End Using
                    Case "shape"
                        If Not b.BackColor.IsEmpty Then
                            Using br As New SolidBrush(b.BackColor)
                                If b.Ellipse Then g.FillEllipse(br, r) Else g.FillRectangle(br, r)
                            End Using
                        End If
                        Using p As New Pen(b.ForeColor, Math.Max(1, b.LineWidth))
                            If b.Ellipse Then g.DrawEllipse(p, r.X, r.Y, r.Width, r.Height) Else g.DrawRectangle(p, r.X, r.Y, r.Width, r.Height)
                        End Using
                    Case "barcode"
                        Dim textH = If(String.IsNullOrEmpty(b.Text), 0, g.MeasureString(b.Text, b.Font).Height)
                        For Each bar In Bars(b, Inner(b), textH)
                            Using br As New SolidBrush(b.ForeColor) : g.FillRectangle(br, bar) : End Using
                        Next
                        If textH > 0 Then
                            Using br As New SolidBrush(b.ForeColor), f As New StringFormat With {.Alignment = StringAlignment.Center}
                                g.DrawString(b.Text, b.Font, br, New RectangleF(r.X, r.Bottom - textH, r.Width, textH), f)
                            End Using
                        End If
                End Select
                If b.Borders <> BorderSide.None Then
                    Using p As New Pen(b.BorderColor, Math.Max(0.5F, b.BorderWidth)) With {.DashStyle = Dash(b.DashStyle)}
                        If (b.Borders And BorderSide.Left) <> 0 Then g.DrawLine(p, r.Left, r.Top, r.Left, r.Bottom)
                        If (b.Borders And BorderSide.Top) <> 0 Then g.DrawLine(p, r.Left, r.Top, r.Right, r.Top)
                        If (b.Borders And BorderSide.Right) <> 0 Then g.DrawLine(p, r.Right, r.Top, r.Right, r.Bottom)
                        If (b.Borders And BorderSide.Bottom) <> 0 Then g.DrawLine(p, r.Left, r.Bottom, r.Right, r.Bottom)
                    End Using
                End If
            Next
        End Sub

        Private Shared Function Bars(b As ReportBrick, r As RectangleF, textH As Single) As List(Of RectangleF)
            Dim res As New List(Of RectangleF)
            If b.Bars Is Nothing OrElse b.Bars.Length = 0 Then Return res
            Dim total = b.Bars.Sum
            Dim m = If(b.LineWidth > 0, b.LineWidth, r.Width / total)
            If m * total > r.Width Then m = r.Width / total
            Dim n = b.Alignment.ToString
            Dim x = If(n.EndsWith("Center"), r.X + (r.Width - m * total) / 2, If(n.EndsWith("Right"), r.Right - m * total, r.X))
            For i = 0 To b.Bars.Length - 1
                If i Mod 2 = 0 Then res.Add(New RectangleF(x, r.Y, m * b.Bars(i), Math.Max(1, r.Height - textH)))
                x += m * b.Bars(i)
            Next
            Return res
        End Function

        Public Shared Function Image(pages As List(Of ReportPage)) As Bitmap
            Dim w = CInt(If(pages.Count = 0, 850, pages.Max(Function(p) p.Width)))
            Dim h = CInt(Math.Max(1, pages.Sum(Function(p) p.Height)))
            Dim bmp As New Bitmap(w, h)
            bmp.SetResolution(100, 100)
            Using g = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                g.PageUnit = GraphicsUnit.Pixel
                Dim y = 0.0F
                For Each p In pages
                    g.ResetTransform()
                    g.TranslateTransform(0, y)
                    Draw(g, p)
                    y += p.Height
                Next
            End Using
            Return bmp
        End Function

        ' ---------- PDF ----------

        Private Shared _fontsReady As Boolean

        Private Shared Sub EnsureFonts()
            If _fontsReady Then Return
            _fontsReady = True
            Try
                If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New SystemFontResolver
            Catch ex As Exception
            End Try
        End Sub

        Private Shared Function XC(c As Color) As XColor
            Return XColor.FromArgb(c.A, c.R, c.G, c.B)
        End Function

        Public Shared Sub Pdf(pages As List(Of ReportPage), stream As Stream)
            EnsureFonts()
            Using doc As New PdfSharp.Pdf.PdfDocument
                For Each p In pages
                    Dim pg = doc.AddPage()
                    pg.Width = XUnit.FromPoint(p.Width * 0.72)
                    pg.Height = XUnit.FromPoint(p.Height * 0.72)
                    Using g = XGraphics.FromPdfPage(pg)
                        g.ScaleTransform(0.72)
                        DrawPdf(g, p)
                    End Using
                Next
                If doc.PageCount = 0 Then doc.AddPage()
                doc.Save(stream, False)
            End Using
        End Sub

        Private Shared Function XF(f As Font) As XFont
            Dim st = XFontStyleEx.Regular
            If f.Bold Then st = st Or XFontStyleEx.Bold
            If f.Italic Then st = st Or XFontStyleEx.Italic
            If f.Underline Then st = st Or XFontStyleEx.Underline
            Return New XFont(If(String.IsNullOrEmpty(f.OriginalFontName), f.FontFamily.Name, f.OriginalFontName), f.SizeInPoints / 0.72, st)
        End Function

        Private Shared Function Wrap(g As XGraphics, text As String, f As XFont, width As Double, wrapLines As Boolean) As List(Of String)
            Dim lines As New List(Of String)
            For Each para In text.Replace(vbCrLf, vbLf).Split(ControlChars.Lf)
                If Not wrapLines Then lines.Add(para) : Continue For
                Dim cur = ""
                For Each word In para.Split(" "c)
                    Dim tryLine = If(cur = "", word, cur & " " & word)
                    If cur <> "" AndAlso g.MeasureString(tryLine, f).Width > width Then
                        lines.Add(cur) : cur = word
                    Else
                        cur = tryLine
                    End If
                Next
                lines.Add(cur)
            Next
            Return lines
        End Function

        Private Shared Sub DrawPdf(g As XGraphics, page As ReportPage)
            For Each b In page.Bricks
                Dim r = New XRect(b.Rect.X, b.Rect.Y, b.Rect.Width, b.Rect.Height)
                If Not b.BackColor.IsEmpty AndAlso b.BackColor.A > 0 AndAlso b.Kind <> "shape" Then g.DrawRectangle(New XSolidBrush(XC(b.BackColor)), r)
                Select Case b.Kind
                    Case "text"
                        If Not String.IsNullOrEmpty(b.Text) Then
                            Dim f = XF(b.Font)
                            Dim ir = Inner(b)
                            Dim lines = Wrap(g, b.Text, f, ir.Width, b.WordWrap)
                            Dim lh = f.GetHeight()
                            Dim n = b.Alignment.ToString
                            Dim y = If(n.StartsWith("Middle"), ir.Y + (ir.Height - lh * lines.Count) / 2, If(n.StartsWith("Bottom"), ir.Bottom - lh * lines.Count, ir.Y))
                            Dim br = New XSolidBrush(XC(b.ForeColor))
                            For Each line In lines
                                If y + lh > b.Rect.Bottom + lh * 0.5 AndAlso y > ir.Y Then Exit For
                                Dim w = g.MeasureString(line, f).Width
                                Dim x = If(n.EndsWith("Center"), ir.X + (ir.Width - w) / 2, If(n.EndsWith("Right"), ir.Right - w, ir.X))
                                g.DrawString(line, f, br, New XRect(x, y, Math.Max(w, 1), lh), XStringFormats.TopLeft)
                                y += lh
                            Next
                        End If
                    Case "image"
                        If b.Image IsNot Nothing Then
                            Try
                                Using ms As New MemoryStream
                                    b.Image.Save(ms, Imaging.ImageFormat.Png)
                                    ms.Position = 0
                                    Dim xi = XImage.FromStream(ms)
                                    Dim ir = ImageRect(b.Image, b.Rect, b.Sizing)
                                    g.Save()
                                    g.IntersectClip(r)
                                    g.DrawImage(xi, ir.X, ir.Y, ir.Width, ir.Height)
                                    g.Restore()
                                End Using
                            Catch ex As Exception
                            End Try
                        End If
                    Case "line"
                        Dim p As New XPen(XC(b.ForeColor), Math.Max(1, b.LineWidth))
                        If b.Rect.Width >= b.Rect.Height Then g.DrawLine(p, r.Left, r.Top + r.Height / 2, r.Right, r.Top + r.Height / 2) Else g.DrawLine(p, r.Left + r.Width / 2, r.Top, r.Left + r.Width / 2, r.Bottom)
                    Case "shape"
                        Dim p As New XPen(XC(b.ForeColor), Math.Max(1, b.LineWidth))
                        Dim br As XBrush = If(b.BackColor.IsEmpty, Nothing, New XSolidBrush(XC(b.BackColor)))
                        If b.Ellipse Then
                            If br IsNot Nothing Then g.DrawEllipse(p, br, r) Else g.DrawEllipse(p, r)
                        Else
                            If br IsNot Nothing Then g.DrawRectangle(p, br, r) Else g.DrawRectangle(p, r)
                        End If
                    Case "barcode"
                        Dim f = XF(b.Font)
                        Dim textH = If(String.IsNullOrEmpty(b.Text), 0, f.GetHeight())
                        For Each bar In Bars(b, Inner(b), CSng(textH))
                            g.DrawRectangle(New XSolidBrush(XC(b.ForeColor)), bar.X, bar.Y, bar.Width, bar.Height)
                        Next
                        If textH > 0 Then g.DrawString(b.Text, f, New XSolidBrush(XC(b.ForeColor)), New XRect(r.X, r.Bottom - textH, r.Width, textH), XStringFormats.TopCenter)
                End Select
                If b.Borders <> BorderSide.None Then
                    Dim p As New XPen(XC(b.BorderColor), Math.Max(0.5, b.BorderWidth))
                    If b.DashStyle = BorderDashStyle.Dot Then p.DashStyle = XDashStyle.Dot
                    If b.DashStyle = BorderDashStyle.Dash Then p.DashStyle = XDashStyle.Dash
                    If (b.Borders And BorderSide.Left) <> 0 Then g.DrawLine(p, r.Left, r.Top, r.Left, r.Bottom)
                    If (b.Borders And BorderSide.Top) <> 0 Then g.DrawLine(p, r.Left, r.Top, r.Right, r.Top)
                    If (b.Borders And BorderSide.Right) <> 0 Then g.DrawLine(p, r.Right, r.Top, r.Right, r.Bottom)
                    If (b.Borders And BorderSide.Bottom) <> 0 Then g.DrawLine(p, r.Left, r.Bottom, r.Right, r.Bottom)
                End If
            Next
        End Sub

        ' ---------- text exports ----------

        ''' <summary>The text bricks of all pages as rows (same top) of cells (left to right).</summary>
        Public Shared Function Rows(pages As List(Of ReportPage)) As List(Of List(Of String))
            Dim res As New List(Of List(Of String))
            For Each p In pages
                Dim items = p.Bricks.Where(Function(b) (b.Kind = "text" OrElse b.Kind = "barcode") AndAlso Not String.IsNullOrWhiteSpace(b.Text)).
                    OrderBy(Function(b) b.Rect.Top).ThenBy(Function(b) b.Rect.Left).ToList
                Dim top = Single.MinValue
                For Each b In items
                    If res.Count = 0 OrElse b.Rect.Top - top > 3 Then
                        res.Add(New List(Of String)) : top = b.Rect.Top
                    End If
                    res(res.Count - 1).Add(b.Text.Replace(vbCrLf, " ").Replace(vbLf, " "))
                Next
            Next
            Return res
        End Function

        Public Shared Function Delimited(pages As List(Of ReportPage), sep As String) As String
            Dim sb As New StringBuilder
            For Each row In Rows(pages)
                sb.AppendLine(String.Join(sep, row.Select(Function(c) If(c.Contains(sep) OrElse c.Contains("""") OrElse c.Contains(","), """" & c.Replace("""", """""") & """", c))))
            Next
            Return sb.ToString
        End Function

        Public Shared Sub Xlsx(pages As List(Of ReportPage), path As String, title As String)
            Using wb As New ClosedXML.Excel.XLWorkbook
                Dim ws = wb.Worksheets.Add(If(String.IsNullOrEmpty(title), "Sheet1", New String(title.Where(Function(ch) Not "[]*?/\:".Contains(ch)).Take(31).ToArray)))
                Dim r = 1
                For Each row In Rows(pages)
                    For c = 0 To row.Count - 1
                        Dim cell = ws.Cell(r, c + 1)
                        Dim d As Decimal
                        If Not row(c).Any(Function(ch) Char.IsLetter(ch)) AndAlso Decimal.TryParse(row(c), NumberStyles.Number, CultureInfo.CurrentCulture, d) AndAlso Not (row(c).StartsWith("0") AndAlso row(c).Length > 1 AndAlso Not row(c).StartsWith("0.")) Then
                            cell.Value = d
                        Else
                            cell.Value = row(c)
                        End If
                    Next
                    r += 1
                Next
                ws.Columns().AdjustToContents()
                wb.SaveAs(path)
            End Using
        End Sub

        Public Shared Function Html(pages As List(Of ReportPage), title As String) As String
            Dim sb As New StringBuilder
            sb.Append("<!DOCTYPE html><html><head><meta charset=""utf-8""><title>").Append(Net.WebUtility.HtmlEncode(If(title, ""))).Append("</title></head><body style=""background:#eee"">")
            Dim px = Function(v As Single) (v * 0.96F).ToString("0.##", CultureInfo.InvariantCulture) & "px"
            For Each p In pages
                sb.Append("<div style=""position:relative;background:#fff;margin:10px auto;width:").Append(px(p.Width)).Append(";height:").Append(px(p.Height)).Append(""">")
                For Each b In p.Bricks
                    sb.Append("<div style=""position:absolute;overflow:hidden;left:").Append(px(b.Rect.X)).Append(";top:").Append(px(b.Rect.Y)).Append(";width:").Append(px(b.Rect.Width)).Append(";height:").Append(px(b.Rect.Height))
                    If Not b.BackColor.IsEmpty AndAlso b.BackColor.A > 0 Then sb.Append(";background:").Append(ColorTranslator.ToHtml(b.BackColor))
                    For Each side In {BorderSide.Left, BorderSide.Top, BorderSide.Right, BorderSide.Bottom}
                        If (b.Borders And side) <> 0 Then sb.Append(";border-").Append(side.ToString.ToLowerInvariant).Append(":1px solid ").Append(ColorTranslator.ToHtml(b.BorderColor))
                    Next
                    If b.Kind = "line" Then sb.Append(";border-top:").Append(Math.Max(1, b.LineWidth)).Append("px solid ").Append(ColorTranslator.ToHtml(b.ForeColor)).Append(";height:0")
                    If b.Kind = "shape" Then sb.Append(";border:1px solid ").Append(ColorTranslator.ToHtml(b.ForeColor))
                    If (b.Kind = "text" OrElse b.Kind = "barcode") AndAlso b.Font IsNot Nothing Then
                        Dim n = b.Alignment.ToString
                        sb.Append(";font-family:'").Append(b.Font.FontFamily.Name).Append("';font-size:").Append(b.Font.SizeInPoints.ToString(CultureInfo.InvariantCulture)).Append("pt")
                        If b.Font.Bold Then sb.Append(";font-weight:bold")
                        If b.Font.Italic Then sb.Append(";font-style:italic")
                        sb.Append(";color:").Append(ColorTranslator.ToHtml(b.ForeColor))
                        sb.Append(";text-align:").Append(If(n.EndsWith("Center"), "center", If(n.EndsWith("Right"), "right", "left")))
                        If Not b.WordWrap Then sb.Append(";white-space:nowrap")
                    End If
                    sb.Append(""">")
                    If b.Kind = "image" AndAlso b.Image IsNot Nothing Then
                        Using ms As New MemoryStream
                            b.Image.Save(ms, Imaging.ImageFormat.Png)
                            sb.Append("<img style=""width:100%;height:100%;object-fit:").Append(If(b.Sizing = ImageSizeMode.StretchImage, "fill", "contain")).Append(""" src=""data:image/png;base64,").Append(Convert.ToBase64String(ms.ToArray)).Append(""">")
                        End Using
                    ElseIf b.Kind = "text" OrElse b.Kind = "barcode" Then
                        sb.Append(Net.WebUtility.HtmlEncode(If(b.Text, "")).Replace(vbCrLf, "<br>").Replace(vbLf, "<br>"))
                    End If
                    sb.Append("</div>")
                Next
                sb.Append("</div>")
            Next
            sb.Append("</body></html>")
            Return sb.ToString
        End Function
    End Class

    ''' <summary>Gives PDFsharp the font files of this machine, falling back to a common sans face.</summary>
    Friend Class SystemFontResolver
        Implements IFontResolver

        Private Shared _files As Dictionary(Of String, String)

        Private Shared Function Files() As Dictionary(Of String, String)
            If _files IsNot Nothing Then Return _files
            _files = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each d In {Environment.GetFolderPath(Environment.SpecialFolder.Fonts), "C:\Windows\Fonts", "/usr/share/fonts", "/usr/local/share/fonts",
                           IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), ".fonts")}
                Try
                    If String.IsNullOrEmpty(d) OrElse Not Directory.Exists(d) Then Continue For
                    For Each f In Directory.GetFiles(d, "*.ttf", SearchOption.AllDirectories)
                        Dim k = IO.Path.GetFileNameWithoutExtension(f)
                        If Not _files.ContainsKey(k) Then _files(k) = f
                    Next
                Catch ex As Exception
                End Try
            Next
            Return _files
        End Function

        ''' <summary>The face fontconfig gives System.Drawing for this family here, so that the PDF measures and wraps its text as the preview does.</summary>
        Private Shared Function Matched(familyName As String, isBold As Boolean, isItalic As Boolean) As String
            Try
                Using p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("fc-match", "-f %{file} """ & familyName & ":weight=" & If(isBold, "bold", "regular") & ":slant=" & If(isItalic, "italic", "roman") & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                    Dim f = p.StandardOutput.ReadToEnd().Trim()
                    p.WaitForExit()
                    If f.EndsWith(".ttf", StringComparison.OrdinalIgnoreCase) AndAlso File.Exists(f) Then Return f
                End Using
            Catch ex As Exception
            End Try
            Return Nothing
        End Function

        Public Function ResolveTypeface(familyName As String, isBold As Boolean, isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
            Dim m = Matched(familyName, isBold, isItalic)
            If m IsNot Nothing Then Return New FontResolverInfo(m)
            Dim fam = familyName.Replace(" ", "")
            Dim suffix = If(isBold AndAlso isItalic, {"-BoldItalic", "-BoldOblique", "bi", "z"}, If(isBold, {"-Bold", "bd", "b"}, If(isItalic, {"-Italic", "-Oblique", "i"}, {"-Regular", "", "-Book"})))
            For Each baseName In {fam, familyName, "segoeui", "arial", "Arial", "DejaVuSans", "LiberationSans", "NotoSans", "FreeSans"}
                For Each s In suffix
                    If Files.ContainsKey(baseName & s) Then Return New FontResolverInfo(Files(baseName & s))
                Next
            Next
            For Each baseName In {fam, "arial", "DejaVuSans", "LiberationSans-Regular", "NotoSans-Regular"}
                If Files.ContainsKey(baseName) Then Return New FontResolverInfo(Files(baseName), isBold, isItalic)
            Next
            Dim any = Files.Values.FirstOrDefault
            Return If(any Is Nothing, Nothing, New FontResolverInfo(any, isBold, isItalic))
        End Function

        Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
            Return File.ReadAllBytes(faceName)
        End Function
    End Class
End Namespace
