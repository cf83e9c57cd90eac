' Stand-in for the DevExpress grid's printing and export (not available here): a view's rows as text, written
' through ClosedXML (xlsx), PDFsharp (pdf), plain text (csv, html) or System.Drawing.Printing.
Imports System.IO
Imports System.Drawing.Printing

Namespace DevExpress.XtraGrid
    Friend Module GridExport
        Friend Sub ToXlsx(table As List(Of String()), path As String)
            Using wb As New ClosedXML.Excel.XLWorkbook()
                Dim ws = wb.Worksheets.Add("Sheet1")
                For r = 0 To table.Count - 1
                    For c = 0 To table(r).Length - 1
                        Dim s = table(r)(c)
                        Dim d As Decimal
                        If r > 0 AndAlso Decimal.TryParse(s, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture, d) Then
                            ws.Cell(r + 1, c + 1).Value = d
                        Else
                            ws.Cell(r + 1, c + 1).Value = s
                        End If
                    Next
                Next
                If table.Count > 0 Then ws.Row(1).Style.Font.Bold = True
                ws.Columns().AdjustToContents()
                Using ms As New MemoryStream
                    wb.SaveAs(ms)
                    File.WriteAllBytes(path, ms.ToArray())
                End Using
            End Using
        End Sub

        Friend Sub ToCsv(table As List(Of String()), path As String)
            Dim sb As New Text.StringBuilder
            For Each row In table
                sb.AppendLine(String.Join(",", row.Select(Function(s) If(s.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0, """" & s.Replace("""", """""") & """", s))))
            Next
            File.WriteAllText(path, sb.ToString(), Text.Encoding.UTF8)
        End Sub

        Friend Sub ToHtml(table As List(Of String()), path As String, title As String)
            Dim enc = Function(s As String) Net.WebUtility.HtmlEncode(s)
            Dim sb As New Text.StringBuilder("<html><head><meta charset=""utf-8""><title>" & enc(title) & "</title></head><body><table border=""1"" cellspacing=""0"">")
            For r = 0 To table.Count - 1
                Dim tag = If(r = 0, "th", "td")
                sb.Append("<tr>")
                For Each s In table(r)
                    sb.Append("<" & tag & ">" & enc(s) & "</" & tag & ">")
                Next
                sb.AppendLine("</tr>")
            Next
            sb.Append("</table></body></html>")
            File.WriteAllText(path, sb.ToString(), Text.Encoding.UTF8)
        End Sub

        Private Class FontResolver
            Implements PdfSharp.Fonts.IFontResolver

            Private Shared Function FindFile(bold As Boolean) As String
                Dim names = If(bold, {"DejaVuSans-Bold.ttf", "arialbd.ttf", "LiberationSans-Bold.ttf"}, {"DejaVuSans.ttf", "arial.ttf", "LiberationSans-Regular.ttf"})
                Dim dirs = {"/usr/share/fonts/truetype/dejavu", "/usr/share/fonts/truetype/liberation", Environment.GetFolderPath(Environment.SpecialFolder.Fonts)}
                For Each d In dirs
                    For Each n In names
                        If Not String.IsNullOrEmpty(d) AndAlso File.Exists(IO.Path.Combine(d, n)) Then Return IO.Path.Combine(d, n)
                    Next
                Next
                Return Nothing
            End Function

            Public Function ResolveTypeface(familyName As String, bold As Boolean, italic As Boolean) As PdfSharp.Fonts.FontResolverInfo Implements PdfSharp.Fonts.IFontResolver.ResolveTypeface
                Return New PdfSharp.Fonts.FontResolverInfo(If(bold, "grid-bold", "grid-regular"))
            End Function

            Public Function GetFont(faceName As String) As Byte() Implements PdfSharp.Fonts.IFontResolver.GetFont
                Dim f = FindFile(faceName = "grid-bold")
                If f Is Nothing Then f = FindFile(False)
                Return If(f Is Nothing, Nothing, File.ReadAllBytes(f))
            End Function
        End Class

        Friend Sub ToPdf(table As List(Of String()), path As String, title As String)
            If PdfSharp.Fonts.GlobalFontSettings.FontResolver Is Nothing Then PdfSharp.Fonts.GlobalFontSettings.FontResolver = New FontResolver
            Dim doc As New PdfSharp.Pdf.PdfDocument()
            Dim font As New PdfSharp.Drawing.XFont("Arial", 8)
            Dim bold As New PdfSharp.Drawing.XFont("Arial", 8, PdfSharp.Drawing.XFontStyleEx.Bold)
            Dim cols = If(table.Count = 0, 1, table.Max(Function(r) r.Length))
            Dim page As PdfSharp.Pdf.PdfPage = Nothing
            Dim gfx As PdfSharp.Drawing.XGraphics = Nothing
            Dim y = 0.0
            Dim colW = 0.0
            For r = 0 To table.Count - 1
                If page Is Nothing OrElse y > page.Height.Point - 40 Then
                    gfx?.Dispose()
                    page = doc.AddPage()
                    If cols > 6 Then page.Orientation = PdfSharp.PageOrientation.Landscape
                    gfx = PdfSharp.Drawing.XGraphics.FromPdfPage(page)
                    colW = (page.Width.Point - 60) / Math.Max(1, cols)
                    y = 40
                    If Not String.IsNullOrEmpty(title) AndAlso doc.PageCount = 1 Then
                        gfx.DrawString(title, bold, PdfSharp.Drawing.XBrushes.Black, 30, y) : y += 18
                    End If
                End If
                For c = 0 To table(r).Length - 1
                    Dim s = table(r)(c)
                    Do While s.Length > 1 AndAlso gfx.MeasureString(s, font).Width > colW - 4
                        s = s.Substring(0, s.Length - 1)
                    Loop
                    gfx.DrawString(s, If(r = 0, bold, font), PdfSharp.Drawing.XBrushes.Black, 30 + c * colW, y)
                Next
                y += 13
            Next
            gfx?.Dispose()
            If doc.PageCount = 0 Then doc.AddPage()
            doc.Save(path)
        End Sub

        ' Draws the rows from row on into the bounds m; returns whether rows are left for another page.
        Private Function DrawPage(g As Graphics, m As Rectangle, table As List(Of String()), title As String, ByRef row As Integer) As Boolean
            Dim cols = If(table.Count = 0, 1, table.Max(Function(r) r.Length))
            Using f As New Font("Arial", 8), fb As New Font("Arial", 8, FontStyle.Bold)
                Dim w = CSng(m.Width) / cols
                Dim y = CSng(m.Top)
                If row = 0 AndAlso Not String.IsNullOrEmpty(title) Then g.DrawString(title, fb, Brushes.Black, m.Left, y) : y += 20
                Do While row < table.Count AndAlso y < m.Bottom - 14
                    For c = 0 To table(row).Length - 1
                        g.DrawString(table(row)(c), If(row = 0, fb, f), Brushes.Black, New RectangleF(m.Left + c * w, y, w - 2, 14))
                    Next
                    y += 14
                    row += 1
                Loop
            End Using
            Return row < table.Count
        End Function

        Private Function CreateDocument(table As List(Of String()), title As String) As PrintDocument
            Dim doc As New PrintDocument With {.DocumentName = If(String.IsNullOrEmpty(title), "Grid", title)}
            Dim row = 0
            AddHandler doc.BeginPrint, Sub() row = 0
            AddHandler doc.PrintPage, Sub(s, e) e.HasMorePages = DrawPage(e.Graphics, e.MarginBounds, table, title, row)
            Return doc
        End Function

        ' With no printer installed the print preview shows nothing: the pages (A4 at 100 dpi) are drawn
        ' into images instead.
        Friend Sub Preview(table As List(Of String()), title As String)
            If PrinterSettings.InstalledPrinters.Count > 0 Then
                Using dlg As New PrintPreviewDialog With {.Document = CreateDocument(table, title), .Width = 900, .Height = 700, .KeyPreview = True}
                    AddHandler dlg.KeyDown, Sub(s, e) If e.KeyCode = Keys.Escape Then dlg.Close()
                    dlg.ShowDialog()
                End Using
                Return
            End If
            Dim images As New List(Of Image)
            Dim row = 0
            Do
                Dim bmp As New Bitmap(827, 1169)
                Dim more As Boolean
                Using g = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    more = DrawPage(g, New Rectangle(100, 100, 627, 969), table, title, row)
                End Using
                images.Add(bmp)
                If Not more Then Exit Do
            Loop
            Using f As New DevExpress.XtraReports.UI.ReportPreviewForm("Preview - " & If(String.IsNullOrEmpty(title), "Grid", title), images, Sub() Print(table, title))
                f.ShowDialog()
            End Using
        End Sub

        Friend Sub Print(table As List(Of String()), title As String)
            If PrinterSettings.InstalledPrinters.Count = 0 Then
                ToPdf(table, DevExpress.XtraReports.UI.XtraReport.PrintedPath(If(String.IsNullOrEmpty(title), "Grid", title)), title)
                Return
            End If
            Dim doc = CreateDocument(table, title)
            Using dlg As New PrintDialog With {.Document = doc}
                If dlg.ShowDialog() = DialogResult.OK Then doc.Print()
            End Using
        End Sub
    End Module
End Namespace
