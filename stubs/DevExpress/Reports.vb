' Stand-in for DevExpress.XtraReports (not available here): the report object model (report, bands, labels,
' tables, pictures, bindings, summaries, calculated fields, parameters) that ReportsEngine.vb lays out.
Imports System.Drawing.Printing
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing

Namespace DevExpress.XtraReports
    Public Enum ScriptLanguage
        CSharp
        VisualBasic
        JScript
    End Enum
End Namespace

Namespace DevExpress.XtraReports.Parameters
    Public Class Parameter
        Inherits Component
        Public Property Name As String
        Public Property Description As String
        Public Property Type As Type = GetType(String)
        Public Property Value As Object
        Public Property Visible As Boolean = True
        Public Property MultiValue As Boolean
    End Class

    Public Class ParameterCollection
        Inherits List(Of Parameter)
        Default Public Overloads ReadOnly Property Item(name As String) As Parameter
            Get
                Return Me.FirstOrDefault(Function(p) String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraReports.UI
    Public Enum SummaryFunc
        Avg
        Count
        Custom
        DAvg
        DCount
        DSum
        Max
        Min
        Sum
        RecordNumber
        Median
        Percentage
        RunningSum
    End Enum

    Public Enum SummaryRunning
        None
        Group
        Page
        Report
    End Enum

    <Flags>
    Public Enum VerticalAnchorStyles
        None = 0
        Top = 1
        Bottom = 2
        Both = 3
    End Enum

    <Flags>
    Public Enum HorizontalAnchorStyles
        None = 0
        Left = 1
        Right = 2
        Both = 3
    End Enum

    Public Enum MultiColumnMode
        None
        UseColumnCount
        UseColumnWidth
    End Enum

    Public Enum ColumnDirection
        DownThenAcross
        AcrossThenDown
    End Enum

    Public Enum PageInfo
        None
        Number
        NumberOfTotal
        DateTime
        UserName
        RomanLowNumber
        RomanHiNumber
        Total
    End Enum

    Public Enum XRColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Enum ReportUnit
        HundredthsOfAnInch
        TenthsOfAMillimeter
        Pixels
    End Enum

    Public Class XRSummary
        Public Property Func As SummaryFunc = SummaryFunc.Sum
        Public Property Running As SummaryRunning
        Public Property FormatString As String
        Public Property IgnoreNullValues As Boolean
        Public Sub New()
        End Sub
        Public Sub New(running As SummaryRunning, func As SummaryFunc, formatString As String)
            Me.Running = running : Me.Func = func : Me.FormatString = formatString
        End Sub
    End Class

    Public Class XRBinding
        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FormatString As String
        Public Sub New()
        End Sub
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String)
            Me.PropertyName = propertyName : Me.DataSource = dataSource : Me.DataMember = dataMember
        End Sub
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Me.New(propertyName, dataSource, dataMember)
            Me.FormatString = formatString
        End Sub
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)
        Default Public Overloads ReadOnly Property Item(propertyName As String) As XRBinding
            Get
                Return Me.FirstOrDefault(Function(b) String.Equals(b.PropertyName, propertyName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
        Public Overloads Sub Add(propertyName As String, dataSource As Object, dataMember As String)
            Add(New XRBinding(propertyName, dataSource, dataMember))
        End Sub
        Public Overloads Sub Add(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Add(New XRBinding(propertyName, dataSource, dataMember, formatString))
        End Sub
    End Class

    Public Class ExpressionBinding
        Public Property EventName As String = "BeforePrint"
        Public Property PropertyName As String
        Public Property Expression As String
        Public Sub New()
        End Sub
        Public Sub New(propertyName As String, expression As String)
            Me.PropertyName = propertyName : Me.Expression = expression
        End Sub
        Public Sub New(eventName As String, propertyName As String, expression As String)
            Me.New(propertyName, expression)
            Me.EventName = eventName
        End Sub
    End Class

    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UseBackColor As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseBorderDashStyle As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UsePadding As Boolean = True
    End Class

    Public Class XRControlScripts
        Public Property OnBeforePrint As String
        Public Property OnAfterPrint As String
        Public Property OnPrintOnPage As String
        Public Property OnSummaryCalculated As String
        Public Property OnDataSourceDemanded As String
    End Class

    Public Class PrintOnPageEventArgs
        Inherits EventArgs
        Public ReadOnly Property PageIndex As Integer
        Public ReadOnly Property PageCount As Integer
        Public Property Cancel As Boolean
        Public Sub New(pageIndex As Integer, pageCount As Integer)
            Me.PageIndex = pageIndex : Me.PageCount = pageCount
        End Sub
    End Class
    Public Delegate Sub PrintOnPageEventHandler(sender As Object, e As PrintOnPageEventArgs)

    Public Class TextFormatEventArgs
        Inherits EventArgs
        Public Property Value As Object
        Public Property Text As String
        Public Sub New(value As Object, text As String)
            Me.Value = value : Me.Text = text
        End Sub
    End Class
    Public Delegate Sub TextFormatEventHandler(sender As Object, e As TextFormatEventArgs)

    Public Class XRControlCollection
        Inherits List(Of XRControl)
        Friend Owner As XRControl
        Default Public Overloads ReadOnly Property Item(name As String) As XRControl
            Get
                Return Me.FirstOrDefault(Function(c) c.Name = name)
            End Get
        End Property
        Public Overloads Sub Add(c As XRControl)
            MyBase.Add(c)
            c.Parent = Owner
        End Sub
        Public Overloads Sub AddRange(cs As IEnumerable(Of XRControl))
            For Each c In cs : Add(c) : Next
        End Sub
    End Class

    ''' <summary>Base of every report element; positions are in hundredths of an inch within the parent.</summary>
    Public Class XRControl
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
            Controls.Owner = Me
        End Sub

        Public Property Name As String
        Public Property Tag As Object
        Public Property Dpi As Single = 100.0F
        Public Property LocationFloat As PointFloat
        Public Property SizeF As SizeF = New SizeF(100, 23)
        Friend Shared ReadOnly Ambient As New HashSet(Of String) From {"Padding", "Font", "ForeColor", "BorderColor", "Borders", "BorderWidth", "TextAlignment"}
        ''' <summary>Whether a property holds its own value rather than one taken from the parent.</summary>
        Friend Function HasOwn(name As String) As Boolean
            Select Case name
                Case "Padding" : Return _padding.HasValue
                Case "Font" : Return _font IsNot Nothing
                Case "ForeColor" : Return Not _fore.IsEmpty
                Case "BorderColor" : Return Not _border.IsEmpty
                Case "Borders" : Return _borders.HasValue
                Case "BorderWidth" : Return _borderWidth.HasValue
                Case "TextAlignment" : Return _align.HasValue
            End Select
            Return True
        End Function

        Private Shared ReadOnly DefaultFont As New Font("Times New Roman", 9.75F)
        Private _padding As PaddingInfo?, _font As Font, _fore As Color = Color.Empty, _border As Color = Color.Empty
        Private _borders As BorderSide?, _borderWidth As Single?, _align As TextAlignment?
        ' Unset appearance is taken from the parent, as in a report designer.
        Public Property Padding As PaddingInfo
            Get
                Return If(_padding, If(Parent Is Nothing OrElse TypeOf Parent Is Band OrElse TypeOf Parent Is XtraReport, New PaddingInfo(0, 0, 0, 0), Parent.Padding))
            End Get
            Set(v As PaddingInfo)
                _padding = v
            End Set
        End Property
        Public Property Font As Font
            Get
                Return If(_font, If(Parent?.Font, DefaultFont))
            End Get
            Set(v As Font)
                _font = v
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return If(_fore.IsEmpty, If(Parent Is Nothing, Color.Black, Parent.ForeColor), _fore)
            End Get
            Set(v As Color)
                _fore = v
            End Set
        End Property
        Public Property BackColor As Color = Color.Empty
        Public Property BorderColor As Color
            Get
                Return If(_border.IsEmpty, If(Parent Is Nothing, Color.Black, Parent.BorderColor), _border)
            End Get
            Set(v As Color)
                _border = v
            End Set
        End Property
        Public Property Borders As BorderSide
            Get
                Return If(_borders, If(TypeOf Parent Is XRTableRow OrElse TypeOf Parent Is XRTable, Parent.Borders, BorderSide.None))
            End Get
            Set(v As BorderSide)
                _borders = v
            End Set
        End Property
        Public Property BorderWidth As Single
            Get
                Return If(_borderWidth, If(Parent Is Nothing, 1.0F, Parent.BorderWidth))
            End Get
            Set(v As Single)
                _borderWidth = v
            End Set
        End Property
        Public Property BorderDashStyle As BorderDashStyle
        Public Property TextAlignment As TextAlignment
            Get
                Return If(_align, If(Parent Is Nothing, TextAlignment.TopLeft, Parent.TextAlignment))
            End Get
            Set(v As TextAlignment)
                _align = v
            End Set
        End Property
        ''' <summary>
        ''' Text is a plain stored value, so setting it never raises TextChanged, whereas DevExpress
        ''' raises TextChanged each time the text changes.
        ''' </summary>
        Public Overridable Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property WordWrap As Boolean = True
        Public Property KeepTogether As Boolean
        Public Property TextTrimming As StringTrimming = StringTrimming.Character
        Public Property AnchorVertical As VerticalAnchorStyles
        Public Property AnchorHorizontal As HorizontalAnchorStyles
        Public Property StyleName As String
        Public Property EvenStyleName As String
        Public Property OddStyleName As String
        Public Property NavigateUrl As String
        Public Property Bookmark As String
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Scripts As New XRControlScripts
        Public ReadOnly Property DataBindings As New XRBindingCollection
        Public ReadOnly Property ExpressionBindings As New List(Of ExpressionBinding)
        Public ReadOnly Property Controls As New XRControlCollection
        Public Property Parent As XRControl

        Public Event BeforePrint As PrintEventHandler
        Public Event AfterPrint As EventHandler
        Public Event PrintOnPage As PrintOnPageEventHandler
        Public Event TextChanged As EventHandler

        Public Property LocationF As PointF
            Get
                Return New PointF(LocationFloat.X, LocationFloat.Y)
            End Get
            Set(v As PointF)
                LocationFloat = New PointFloat(v.X, v.Y)
            End Set
        End Property
        Public Property LeftF As Single
            Get
                Return LocationFloat.X
            End Get
            Set(v As Single)
                LocationFloat = New PointFloat(v, LocationFloat.Y)
            End Set
        End Property
        Public Property TopF As Single
            Get
                Return LocationFloat.Y
            End Get
            Set(v As Single)
                LocationFloat = New PointFloat(LocationFloat.X, v)
            End Set
        End Property
        Public Property WidthF As Single
            Get
                Return SizeF.Width
            End Get
            Set(v As Single)
                SizeF = New SizeF(v, SizeF.Height)
            End Set
        End Property
        Public Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(v As Single)
                SizeF = New SizeF(SizeF.Width, v)
            End Set
        End Property
        Public ReadOnly Property BottomF As Single
            Get
                Return TopF + HeightF
            End Get
        End Property
        Public ReadOnly Property RightF As Single
            Get
                Return LeftF + WidthF
            End Get
        End Property
        Public Property BoundsF As RectangleF
            Get
                Return New RectangleF(LeftF, TopF, WidthF, HeightF)
            End Get
            Set(v As RectangleF)
                LocationFloat = New PointFloat(v.X, v.Y) : SizeF = v.Size
            End Set
        End Property

        Public ReadOnly Property Report As XtraReport
            Get
                Dim c = Me
                While c IsNot Nothing AndAlso Not TypeOf c Is XtraReport
                    c = c.Parent
                End While
                Return DirectCast(c, XtraReport)
            End Get
        End Property

        Public ReadOnly Property Band As Band
            Get
                Dim c = Parent
                While c IsNot Nothing AndAlso Not TypeOf c Is Band
                    c = c.Parent
                End While
                Return DirectCast(c, Band)
            End Get
        End Property

        Public Function FindControl(name As String, ignoreCase As Boolean) As XRControl
            For Each c In Controls
                If String.Compare(c.Name, name, ignoreCase) = 0 Then Return c
                Dim f = c.FindControl(name, ignoreCase)
                If f IsNot Nothing Then Return f
            Next
            Return Nothing
        End Function

        ''' <summary>Value of a column of the row being printed (only while the report is built).</summary>
        Public Function GetCurrentColumnValue(columnName As String) As Object
            Dim r = Report
            If r Is Nothing OrElse r.Engine Is Nothing Then Return Nothing
            Return r.Engine.ColumnValue(columnName)
        End Function


        Friend Sub OnBeforePrint(e As PrintEventArgs)
            RaiseEvent BeforePrint(Me, e)
        End Sub
        Friend Sub OnAfterPrint()
            RaiseEvent AfterPrint(Me, EventArgs.Empty)
        End Sub
        Friend Sub OnPrintOnPage(e As PrintOnPageEventArgs)
            RaiseEvent PrintOnPage(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Sub New()
            Padding = New PaddingInfo(2, 2, 0, 0, 100)
        End Sub
        Public Property Summary As New XRSummary With {.Running = SummaryRunning.None}
        Public Property Multiline As Boolean
        Public Property AutoWidth As Boolean
        Public Property TextFormatString As String
        Public Property Angle As Single
        Public Property NullValueText As String
        Public Property ProcessDuplicatesMode As Integer
        Public Event SummaryCalculated As TextFormatEventHandler
        ''' <summary>
        ''' Nothing in this stub raises SummaryGetResult, SummaryReset or SummaryRowChanged, whereas
        ''' DevExpress raises them while it computes a summary whose Func is Custom.
        ''' </summary>
        Public Event SummaryGetResult As EventHandler
        Public Event SummaryReset As EventHandler
        Public Event SummaryRowChanged As EventHandler
        Friend Sub OnSummaryCalculated(e As TextFormatEventArgs)
            RaiseEvent SummaryCalculated(Me, e)
        End Sub
    End Class

    Public Class XRTableCell
        Inherits XRLabel
        Public Property Weight As Double = 1
        Public Property RowSpan As Integer = 1
    End Class

    Public Class XRTableCellCollection
        Inherits List(Of XRTableCell)
        Friend Owner As XRTableRow
        Public Overloads Sub Add(c As XRTableCell)
            MyBase.Add(c)
            c.Parent = Owner
        End Sub
        Public Overloads Sub AddRange(cs As IEnumerable(Of XRTableCell))
            For Each c In cs : Add(c) : Next
        End Sub
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public Property Weight As Double = 1
        Public ReadOnly Property Cells As New XRTableCellCollection With {.Owner = Me}
    End Class

    Public Class XRTableRowCollection
        Inherits List(Of XRTableRow)
        Friend Owner As XRTable
        Public Overloads Sub Add(r As XRTableRow)
            MyBase.Add(r)
            r.Parent = Owner
        End Sub
        Public Overloads Sub AddRange(rs As IEnumerable(Of XRTableRow))
            For Each r In rs : Add(r) : Next
        End Sub
        Public Property FirstRow As XRTableRow
            Get
                Return If(Count > 0, Me(0), Nothing)
            End Get
            Set(v As XRTableRow)
            End Set
        End Property
    End Class

    Public Class XRTable
        Inherits XRControl
        Public ReadOnly Property Rows As New XRTableRowCollection With {.Owner = Me}
        ''' <summary>
        ''' AdjustSize does nothing in this stub, whereas DevExpress resizes the table to fit its
        ''' rows and cells.
        ''' </summary>
        Public Sub AdjustSize()
        End Sub
    End Class

    Public Class XRPanel
        Inherits XRControl
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Image As Image
        Public Property ImageUrl As String
        Public Property Sizing As ImageSizeMode = ImageSizeMode.Normal
        Public Property ImageAlignment As ImageAlignment
        Public Property ImageSource As ImageSource
            Get
                Return If(Image Is Nothing, Nothing, New ImageSource(Image))
            End Get
            Set(v As ImageSource)
                Image = v?.Image
            End Set
        End Property
    End Class

    Public Class XRLine
        Inherits XRControl
        Public Property LineWidth As Integer = 1
        Public Property LineStyle As Drawing2D.DashStyle = Drawing2D.DashStyle.Solid
        Public Property LineDirection As LineDirection
    End Class

    Public Enum LineDirection
        Horizontal
        Vertical
        Slant
        BackSlant
    End Enum

    Public Class XRShape
        Inherits XRControl
        Public Property Shape As DevExpress.XtraPrinting.Shape.ShapeBase = New DevExpress.XtraPrinting.Shape.ShapeRectangle
        Public Property FillColor As Color = Color.Empty
        Public Property LineWidth As Integer = 1
        Public Property Stretch As Boolean
    End Class

    Public Class XRBarCode
        Inherits XRControl
        Public Property Symbology As DevExpress.XtraPrinting.BarCode.BarCodeGeneratorBase = New DevExpress.XtraPrinting.BarCode.Code128Generator
        Public Property [Module] As Single = 2
        Public Property AutoModule As Boolean
        Public Property ShowText As Boolean = True
        Public Property Alignment As TextAlignment
        Public Property Orientation As Integer
    End Class

    Public Class XRCheckBox
        Inherits XRControl
        Public Property Checked As Boolean
        Public Property CheckState As CheckState
    End Class

    Public Class XRPageInfo
        Inherits XRControl
        Public Property PageInfo As PageInfo = PageInfo.NumberOfTotal
        Public Property Format As String
        Public Property TextFormatString As String
        Public Property StartPageNumber As Integer = 1
    End Class

    Public Class XRRichText
        Inherits XRControl
        Public Property Rtf As String
        Public Property SerializableRtfString As String
            Get
                Return Rtf
            End Get
            Set(v As String)
                Rtf = v
            End Set
        End Property
        ''' <summary>
        ''' The file's text is stored unchanged as Rtf, whereas DevExpress loads the document and
        ''' converts it from its file format.
        ''' </summary>
        Public Sub LoadFile(path As String)
            Rtf = IO.File.ReadAllText(path)
        End Sub
    End Class

    Public Class XRSubreport
        Inherits XRControl
        Public Property ReportSource As XtraReport
        Public Property ReportSourceUrl As String
        Public Property GenerateOwnPages As Boolean
    End Class

    Public Class XRChart
        Inherits XRControl
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property SeriesDataMember As String
        Public Property PaletteName As String
        Public Property Diagram As DevExpress.XtraCharts.Diagram = New DevExpress.XtraCharts.XYDiagram
        Public ReadOnly Property Legend As New DevExpress.XtraCharts.Legend
        Public ReadOnly Property Series As New DevExpress.XtraCharts.SeriesCollection
        Public ReadOnly Property Titles As New List(Of DevExpress.XtraCharts.ChartTitle)
        Public Property SeriesTemplate As New DevExpress.XtraCharts.SeriesBase
        Public Property BorderOptions As New DevExpress.XtraCharts.RectangularBorder
        Public Property SeriesSerializable As DevExpress.XtraCharts.Series()
            Get
                Return Series.ToArray
            End Get
            Set(v As DevExpress.XtraCharts.Series())
                Series.Clear()
                Series.AddRange(v)
            End Set
        End Property
    End Class

    Public Class XRControlStyle
        Public Property Name As String
        Public Property Font As Font
        Public Property ForeColor As Color = Color.Empty
        Public Property BackColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property Borders As BorderSide
        Public Property BorderWidth As Single = 1
        Public Property BorderDashStyle As BorderDashStyle
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public ReadOnly Property StyleUsing As New StylePriority
    End Class

    Public Class XRControlStyleSheet
        Inherits List(Of XRControlStyle)
        Default Public Overloads ReadOnly Property Item(name As String) As XRControlStyle
            Get
                Return Me.FirstOrDefault(Function(s) s.Name = name)
            End Get
        End Property
    End Class

    Public Class CalculatedField
        Inherits Component
        Public Property Name As String
        Public Property DataMember As String
        Public Property DataSource As Object
        Public Property Expression As String
        Public Property FieldType As FieldType
        Public Property DisplayName As String
        Public Property Scripts As New XRControlScripts
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
    End Class

    Public Enum FieldType
        None
        [String]
        DateTime
        TimeSpan
        [Byte]
        Int16
        Int32
        Float
        [Double]
        [Decimal]
        [Boolean]
        Guid
    End Enum

    Public Class GroupField
        Public Property FieldName As String
        Public Property SortOrder As XRColumnSortOrder = XRColumnSortOrder.Ascending
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String)
            Me.FieldName = fieldName
        End Sub
        Public Sub New(fieldName As String, sortOrder As XRColumnSortOrder)
            Me.New(fieldName)
            Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class MultiColumn
        Public Property Mode As MultiColumnMode
        Public Property ColumnCount As Integer = 1
        Public Property ColumnWidth As Single
        Public Property ColumnSpacing As Single
        Public Property Layout As ColumnDirection
    End Class

    Public Class BandCollection
        Inherits List(Of Band)
        Friend Owner As XRControl
        Default Public Overloads ReadOnly Property Item(name As String) As Band
            Get
                Return Me.FirstOrDefault(Function(b) b.Name = name)
            End Get
        End Property
        Public Overloads Sub Add(b As Band)
            MyBase.Add(b)
            b.Parent = Owner
        End Sub
        Public Overloads Sub AddRange(bs As IEnumerable(Of Band))
            For Each b In bs : Add(b) : Next
        End Sub
        Public Function GetBandByType(t As Type) As Band
            Return Me.FirstOrDefault(Function(b) t.IsInstanceOfType(b))
        End Function
    End Class

    Public MustInherit Class Band
        Inherits XRControl
        Public Property PageBreak As PageBreak
        Public Sub New()
            SizeF = New SizeF(650, 100)
        End Sub
        Public Property Level As Integer
        Public Property RepeatEveryPage As Boolean
        Public Property PrintAtBottom As Boolean
        Public Property Expanded As Boolean = True
    End Class

    Public Enum PageBreak
        None
        BeforeBand
        AfterBand
        BeforeBandExceptFirstEntry
        AfterBandExceptLastEntry
    End Enum

    Public Class DetailBand
        Inherits Band
        Public ReadOnly Property MultiColumn As New MultiColumn
        Public ReadOnly Property SortFields As New List(Of GroupField)
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
        Public ReadOnly Property GroupFields As New List(Of GroupField)
        Public Property GroupUnion As Integer
    End Class

    Public Class GroupFooterBand
        Inherits Band
        Public Property GroupUnion As Integer
    End Class

    Public Class DetailReportBand
        Inherits Band
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FilterString As String
        Public ReadOnly Property Bands As New BandCollection With {.Owner = Me}
        Public Property ReportPrintOptions As New ReportPrintOptions
    End Class

    Public Class ReportPrintOptions
        Public Property PrintOnEmptyDataSource As Boolean = True
        Public Property DetailCountOnEmptyDataSource As Integer = 1
    End Class

    Public Class Watermark
        Public Property Text As String
        Public Property TextTransparency As Integer
        Public Property ImageTransparency As Integer
        Public Property Image As Image
        Public Property ShowBehind As Boolean
        Public Property Font As Font
        Public Property ForeColor As Color
    End Class
End Namespace
