Imports DevExpress.XtraReports.UI

''' <summary>
''' Layout switches the named receipt variants (POS_Sale_Report_without_GST and its siblings) use
''' on this receipt: the paper width, and rows to leave out.
''' </summary>
Partial Public Class POS_Sale_Report

    ''' <summary>
    ''' Widens or narrows every control with the paper, e.g. 300 to 200 for a 2-inch roll. On a narrower
    ''' roll the type shrinks with it, so each text keeps to its own line as on the 3-inch roll.
    ''' </summary>
    Protected Sub SetPaperWidth(width As Integer)
        Dim k As Single = CSng(width - Margins.Left - Margins.Right) / (PageWidth - Margins.Left - Margins.Right)
        PageWidth = width
        For Each b As Band In Bands
            For Each c As XRControl In b.Controls
                c.LeftF *= k
                c.WidthF *= k
                If k < 1 Then c.Font = New Font(c.Font.FontFamily, c.Font.Size * k, c.Font.Style)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Hides the controls; once nothing visible is left on a control's line, the lines below it
    ''' move up and its band shrinks, so no gap is printed.
    ''' </summary>
    Protected Sub HideRows(ParamArray controls() As XRControl)
        For Each c In controls
            c.Visible = False
            Dim b As Band = c.Band
            If b.Controls.Any(Function(o) o.Visible AndAlso o.TopF = c.TopF) Then Continue For
            For Each o As XRControl In b.Controls
                If o.TopF > c.TopF Then o.TopF -= c.HeightF
            Next
            b.HeightF -= c.HeightF
        Next
    End Sub

    Protected Sub HideTaxRows()
        XrLabel5.Text = "INVOICE"
        HideRows(XrLabel4, XrLabel17, XrLabel18, XrLabel19, XrLabel20, XrLabel21, XrLabel22, XrLabel23, XrLabel24, XrLabel26, XrLabel27)
    End Sub

    Protected Sub HideCashRows()
        HideRows(XrLabel34, XrLabel35, XrLabel36, XrLabel37)
    End Sub
End Class
