Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class BarCodeSheet_Report
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BarCodeSheet_Report))
        Me.pictureBox7 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.pictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.pictureBox10 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.pictureBox5 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.pictureBox15 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.pictureBox0 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.pictureBox20 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.pictureBox17 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.pictureBox22 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.pictureBox12 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pictureBox7
        '
        Me.pictureBox7.Dpi = 100.0!
        Me.pictureBox7.LocationFloat = New DevExpress.Utils.PointFloat(250.9205!, 170.6642!)
        Me.pictureBox7.Name = "pictureBox7"
        Me.pictureBox7.SizeF = New System.Drawing.SizeF(180.9811!, 81.24999!)
        Me.pictureBox7.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'pictureBox1
        '
        Me.pictureBox1.Dpi = 100.0!
        Me.pictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(250.9205!, 41.0!)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.SizeF = New System.Drawing.SizeF(180.9811!, 81.24999!)
        Me.pictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'pictureBox10
        '
        Me.pictureBox10.Dpi = 100.0!
        Me.pictureBox10.LocationFloat = New DevExpress.Utils.PointFloat(21.58321!, 300.3284!)
        Me.pictureBox10.Name = "pictureBox10"
        Me.pictureBox10.SizeF = New System.Drawing.SizeF(180.9811!, 81.24999!)
        Me.pictureBox10.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'pictureBox5
        '
        Me.pictureBox5.Dpi = 100.0!
        Me.pictureBox5.LocationFloat = New DevExpress.Utils.PointFloat(21.58321!, 170.6642!)
        Me.pictureBox5.Name = "pictureBox5"
        Me.pictureBox5.SizeF = New System.Drawing.SizeF(180.9811!, 81.24999!)
        Me.pictureBox5.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'pictureBox15
        '
        Me.pictureBox15.Dpi = 100.0!
        Me.pictureBox15.LocationFloat = New DevExpress.Utils.PointFloat(21.58321!, 429.9926!)
        Me.pictureBox15.Name = "pictureBox15"
        Me.pictureBox15.SizeF = New System.Drawing.SizeF(180.9811!, 81.24999!)
        Me.pictureBox15.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'pictureBox0
        '
        Me.pictureBox0.Dpi = 100.0!
        Me.pictureBox0.LocationFloat = New DevExpress.Utils.PointFloat(21.58321!, 41.0!)
        Me.pictureBox0.Name = "pictureBox0"
        Me.pictureBox0.SizeF = New System.Drawing.SizeF(180.9811!, 81.24999!)
        Me.pictureBox0.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'pictureBox20
        '
        Me.pictureBox20.Dpi = 100.0!
        Me.pictureBox20.LocationFloat = New DevExpress.Utils.PointFloat(21.58321!, 562.6576!)
        Me.pictureBox20.Name = "pictureBox20"
        Me.pictureBox20.SizeF = New System.Drawing.SizeF(180.9811!, 81.24999!)
        Me.pictureBox20.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'pictureBox17
        '
        Me.pictureBox17.Dpi = 100.0!
        Me.pictureBox17.LocationFloat = New DevExpress.Utils.PointFloat(250.9205!, 429.9926!)
        Me.pictureBox17.Name = "pictureBox17"
        Me.pictureBox17.SizeF = New System.Drawing.SizeF(180.9811!, 81.24999!)
        Me.pictureBox17.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'Detail
        '
        Me.Detail.BorderWidth = 0!
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pictureBox0, Me.pictureBox20, Me.pictureBox22, Me.pictureBox15, Me.pictureBox17, Me.pictureBox10, Me.pictureBox12, Me.pictureBox5, Me.pictureBox7, Me.pictureBox1})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 678.9876!
        Me.Detail.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnCount
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.StylePriority.UseBorderWidth = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'pictureBox22
        '
        Me.pictureBox22.Dpi = 100.0!
        Me.pictureBox22.LocationFloat = New DevExpress.Utils.PointFloat(250.9205!, 562.6576!)
        Me.pictureBox22.Name = "pictureBox22"
        Me.pictureBox22.SizeF = New System.Drawing.SizeF(180.9811!, 81.24999!)
        Me.pictureBox22.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'pictureBox12
        '
        Me.pictureBox12.Dpi = 100.0!
        Me.pictureBox12.LocationFloat = New DevExpress.Utils.PointFloat(250.9206!, 300.3284!)
        Me.pictureBox12.Name = "pictureBox12"
        Me.pictureBox12.SizeF = New System.Drawing.SizeF(180.9811!, 81.24999!)
        Me.pictureBox12.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 9.524727!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.StylePriority.UseTextAlignment = False
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.BottomMargin.Visible = False
        '
        'ReportHeader
        '
        Me.ReportHeader.Dpi = 100.0!
        Me.ReportHeader.Expanded = False
        Me.ReportHeader.HeightF = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'BarCodeSheet_Report
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.Margins = New System.Drawing.Printing.Margins(0, 2, 0, 10)
        Me.PageHeight = 700
        Me.PageWidth = 449
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Scripts.OnBeforePrint = "BarCodeSheet_Report_BeforePrint"
        Me.ScriptsSource = resources.GetString("$this.ScriptsSource")
        Me.Version = "16.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pictureBox7 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents pictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents pictureBox10 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents pictureBox5 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents pictureBox15 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents pictureBox0 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents pictureBox20 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents pictureBox17 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents pictureBox22 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents pictureBox12 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
End Class
