<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MonthlyReport
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SeriesPoint1 As DevExpress.XtraCharts.SeriesPoint = New DevExpress.XtraCharts.SeriesPoint("IGST", New Object() {CType(0R, Double)})
        Dim SeriesPoint2 As DevExpress.XtraCharts.SeriesPoint = New DevExpress.XtraCharts.SeriesPoint("SGST", New Object() {CType(0R, Double)})
        Dim SeriesPoint3 As DevExpress.XtraCharts.SeriesPoint = New DevExpress.XtraCharts.SeriesPoint("CGST", New Object() {CType(0R, Double)})
        Dim SeriesPoint4 As DevExpress.XtraCharts.SeriesPoint = New DevExpress.XtraCharts.SeriesPoint("CESS", New Object() {CType(0R, Double)})
        Dim SplineAreaSeriesView1 As DevExpress.XtraCharts.SplineAreaSeriesView = New DevExpress.XtraCharts.SplineAreaSeriesView()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SeriesPoint5 As DevExpress.XtraCharts.SeriesPoint = New DevExpress.XtraCharts.SeriesPoint("IGST", New Object() {CType(0R, Double)})
        Dim SeriesPoint6 As DevExpress.XtraCharts.SeriesPoint = New DevExpress.XtraCharts.SeriesPoint("SGST", New Object() {CType(0R, Double)})
        Dim SeriesPoint7 As DevExpress.XtraCharts.SeriesPoint = New DevExpress.XtraCharts.SeriesPoint("CGST", New Object() {CType(0R, Double)})
        Dim SeriesPoint8 As DevExpress.XtraCharts.SeriesPoint = New DevExpress.XtraCharts.SeriesPoint("CESS", New Object() {CType(0R, Double)})
        Dim SplineAreaSeriesView2 As DevExpress.XtraCharts.SplineAreaSeriesView = New DevExpress.XtraCharts.SplineAreaSeriesView()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleDataBar1 As DevExpress.XtraEditors.FormatConditionRuleDataBar = New DevExpress.XtraEditors.FormatConditionRuleDataBar()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleDataBar2 As DevExpress.XtraEditors.FormatConditionRuleDataBar = New DevExpress.XtraEditors.FormatConditionRuleDataBar()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleIconSet1 As DevExpress.XtraEditors.FormatConditionRuleIconSet = New DevExpress.XtraEditors.FormatConditionRuleIconSet()
        Dim FormatConditionIconSet1 As DevExpress.XtraEditors.FormatConditionIconSet = New DevExpress.XtraEditors.FormatConditionIconSet()
        Dim FormatConditionIconSetIcon1 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon2 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon3 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MonthlyReport))
        Dim XyDiagram2 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Legend1 As DevExpress.XtraCharts.Legend = New DevExpress.XtraCharts.Legend()
        Dim CustomLegendItem1 As DevExpress.XtraCharts.CustomLegendItem = New DevExpress.XtraCharts.CustomLegendItem()
        Dim Series3 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SeriesPoint9 As DevExpress.XtraCharts.SeriesPoint = New DevExpress.XtraCharts.SeriesPoint("IGST", New Object() {CType(16.0R, Double)})
        Dim SeriesPoint10 As DevExpress.XtraCharts.SeriesPoint = New DevExpress.XtraCharts.SeriesPoint("SGST", New Object() {CType(6.0R, Double)})
        Dim SeriesPoint11 As DevExpress.XtraCharts.SeriesPoint = New DevExpress.XtraCharts.SeriesPoint("CGST", New Object() {CType(6.0R, Double)})
        Dim SideBySideBarSeriesView1 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim XyDiagram3 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Legend2 As DevExpress.XtraCharts.Legend = New DevExpress.XtraCharts.Legend()
        Dim CustomLegendItem2 As DevExpress.XtraCharts.CustomLegendItem = New DevExpress.XtraCharts.CustomLegendItem()
        Dim Series4 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SeriesPoint12 As DevExpress.XtraCharts.SeriesPoint = New DevExpress.XtraCharts.SeriesPoint("IGST", New Object() {CType(16.0R, Double)})
        Dim SeriesPoint13 As DevExpress.XtraCharts.SeriesPoint = New DevExpress.XtraCharts.SeriesPoint("SGST", New Object() {CType(6.0R, Double)})
        Dim SeriesPoint14 As DevExpress.XtraCharts.SeriesPoint = New DevExpress.XtraCharts.SeriesPoint("CGST", New Object() {CType(6.0R, Double)})
        Dim SideBySideBarSeriesView2 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table2 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim CustomExpression1 As DevExpress.DataAccess.Sql.CustomExpression = New DevExpress.DataAccess.Sql.CustomExpression()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table3 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim CustomExpression2 As DevExpress.DataAccess.Sql.CustomExpression = New DevExpress.DataAccess.Sql.CustomExpression()
        Dim Group1 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter3 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join1 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo1 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Join2 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo2 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Me.colSale_Money = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPurchase_Money = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDifference = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSale = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.OfficeNavigationBar1 = New DevExpress.XtraBars.Navigation.OfficeNavigationBar()
        Me.NavigationBarItem1 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.NavigationBarItem2 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.NavigationBarItem3 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.monthly_ReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.AdvBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colOf = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colSale_IGST = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSale_CGST = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSale_SGST = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSale_CESS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSale_Tax = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colPurchase = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPurchase_SGST = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPurchase_CGST = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPurchase_Tax = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPurchase_IGST = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPurchase_CESS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.AccordionControl1 = New DevExpress.XtraBars.Navigation.AccordionControl()
        Me.AccordionContentContainer1 = New DevExpress.XtraBars.Navigation.AccordionContentContainer()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.ChartControl2 = New DevExpress.XtraCharts.ChartControl()
        Me.ChartControl3 = New DevExpress.XtraCharts.ChartControl()
        Me.AccordionContentContainer2 = New DevExpress.XtraBars.Navigation.AccordionContentContainer()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBusinessName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCount_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCount_id_1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpr_1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AccordionControlElement1 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElement2 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElement4 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.OfficeNavigationBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.monthly_ReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SplineAreaSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SplineAreaSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AccordionControl1.SuspendLayout()
        Me.AccordionContentContainer1.SuspendLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AccordionContentContainer2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colSale_Money
        '
        Me.colSale_Money.Caption = "Money"
        Me.colSale_Money.FieldName = "Sale_Money"
        Me.colSale_Money.Name = "colSale_Money"
        Me.colSale_Money.Visible = True
        '
        'colPurchase_Money
        '
        Me.colPurchase_Money.Caption = "Money"
        Me.colPurchase_Money.FieldName = "Purchase_Money"
        Me.colPurchase_Money.Name = "colPurchase_Money"
        Me.colPurchase_Money.Visible = True
        '
        'colDifference
        '
        Me.colDifference.FieldName = "Difference"
        Me.colDifference.Name = "colDifference"
        Me.colDifference.Visible = True
        '
        'colSale
        '
        Me.colSale.Caption = "Total"
        Me.colSale.FieldName = "Sale"
        Me.colSale.Name = "colSale"
        Me.colSale.Visible = True
        '
        'OfficeNavigationBar1
        '
        Me.OfficeNavigationBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.OfficeNavigationBar1.Items.AddRange(New DevExpress.XtraBars.Navigation.NavigationBarItem() {Me.NavigationBarItem1, Me.NavigationBarItem2, Me.NavigationBarItem3})
        Me.OfficeNavigationBar1.Location = New System.Drawing.Point(0, 430)
        Me.OfficeNavigationBar1.Name = "OfficeNavigationBar1"
        Me.OfficeNavigationBar1.Size = New System.Drawing.Size(981, 45)
        Me.OfficeNavigationBar1.TabIndex = 0
        Me.OfficeNavigationBar1.Text = "OfficeNavigationBar1"
        '
        'NavigationBarItem1
        '
        Me.NavigationBarItem1.Name = "NavigationBarItem1"
        Me.NavigationBarItem1.Text = "2017"
        '
        'NavigationBarItem2
        '
        Me.NavigationBarItem2.Name = "NavigationBarItem2"
        Me.NavigationBarItem2.Text = "2018"
        '
        'NavigationBarItem3
        '
        Me.NavigationBarItem3.Name = "NavigationBarItem3"
        Me.NavigationBarItem3.Text = "2019"
        '
        'monthly_ReportsBindingSource
        '
        Me.monthly_ReportsBindingSource.DataSource = GetType(JalteNix.Monthly_Report)
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ChartControl1)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Padding = New System.Windows.Forms.Padding(15, 15, 10, 15)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.AccordionControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(981, 430)
        Me.SplitContainerControl1.SplitterPosition = 272
        Me.SplitContainerControl1.TabIndex = 3
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'ChartControl1
        '
        Me.ChartControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChartControl1.AnimationStartMode = DevExpress.XtraCharts.ChartAnimationMode.OnDataChanged
        Me.ChartControl1.BackColor = System.Drawing.Color.Transparent
        Me.ChartControl1.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl1.CrosshairOptions.ArgumentLineColor = System.Drawing.Color.OrangeRed
        Me.ChartControl1.CrosshairOptions.ValueLineColor = System.Drawing.Color.OrangeRed
        Me.ChartControl1.DataBindings = Nothing
        XyDiagram1.AxisX.Label.Angle = -50
        XyDiagram1.AxisX.Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisX.VisualRange.Auto = False
        XyDiagram1.AxisX.VisualRange.AutoSideMargins = False
        XyDiagram1.AxisX.VisualRange.MaxValueSerializable = "CESS"
        XyDiagram1.AxisX.VisualRange.MinValueSerializable = "IGST"
        XyDiagram1.AxisX.VisualRange.SideMarginsValue = 0R
        XyDiagram1.AxisX.WholeRange.AutoSideMargins = False
        XyDiagram1.AxisX.WholeRange.SideMarginsValue = 0R
        XyDiagram1.AxisY.Label.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XyDiagram1.AxisY.LabelVisibilityMode = DevExpress.XtraCharts.AxisLabelVisibilityMode.AutoGeneratedAndCustom
        XyDiagram1.AxisY.Title.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XyDiagram1.AxisY.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram1.EnableAxisXScrolling = True
        XyDiagram1.EnableAxisYScrolling = True
        Me.ChartControl1.Diagram = XyDiagram1
        Me.ChartControl1.Legend.Name = "Default Legend"
        Me.ChartControl1.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl1.Location = New System.Drawing.Point(407, 78)
        Me.ChartControl1.Name = "ChartControl1"
        Series1.Name = "Sale"
        SeriesPoint1.ColorSerializable = "#953734"
        SeriesPoint2.ColorSerializable = "#C3D69B"
        SeriesPoint3.ColorSerializable = "#FBD5B5"
        Series1.Points.AddRange(New DevExpress.XtraCharts.SeriesPoint() {SeriesPoint1, SeriesPoint2, SeriesPoint3, SeriesPoint4})
        Series1.View = SplineAreaSeriesView1
        Series2.Name = "Purchase"
        Series2.Points.AddRange(New DevExpress.XtraCharts.SeriesPoint() {SeriesPoint5, SeriesPoint6, SeriesPoint7, SeriesPoint8})
        Series2.View = SplineAreaSeriesView2
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1, Series2}
        Me.ChartControl1.Size = New System.Drawing.Size(239, 222)
        Me.ChartControl1.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.monthly_ReportsBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(15, 15)
        Me.GridControl1.MainView = Me.AdvBandedGridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(679, 400)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdvBandedGridView1})
        '
        'AdvBandedGridView1
        '
        Me.AdvBandedGridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AdvBandedGridView1.Appearance.GroupRow.Options.UseFont = True
        Me.AdvBandedGridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.AdvBandedGridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.AdvBandedGridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.AdvBandedGridView1.Appearance.Row.Options.UseFont = True
        Me.AdvBandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand3, Me.GridBand1, Me.gridBand2, Me.gridBand4})
        Me.AdvBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colSale, Me.colSale_IGST, Me.colSale_CGST, Me.colSale_SGST, Me.colSale_CESS, Me.colSale_Tax, Me.colSale_Money, Me.colPurchase, Me.colPurchase_IGST, Me.colPurchase_CGST, Me.colPurchase_SGST, Me.colPurchase_CESS, Me.colPurchase_Tax, Me.colPurchase_Money, Me.colDifference, Me.colOf})
        Me.AdvBandedGridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        GridFormatRule1.Column = Me.colSale_Money
        GridFormatRule1.ColumnApplyTo = Me.colSale_Money
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleDataBar1.PredefinedName = "Mint"
        GridFormatRule1.Rule = FormatConditionRuleDataBar1
        GridFormatRule2.Column = Me.colPurchase_Money
        GridFormatRule2.ColumnApplyTo = Me.colPurchase_Money
        GridFormatRule2.Name = "Format1"
        FormatConditionRuleDataBar2.PredefinedName = "Coral"
        GridFormatRule2.Rule = FormatConditionRuleDataBar2
        GridFormatRule3.Column = Me.colDifference
        GridFormatRule3.ColumnApplyTo = Me.colDifference
        GridFormatRule3.Name = "Format2"
        FormatConditionIconSet1.CategoryName = "Positive/Negative"
        FormatConditionIconSetIcon1.PredefinedName = "Symbols3_3.png"
        FormatConditionIconSetIcon1.Value = New Decimal(New Integer() {-1, -1, -1, -2147483648})
        FormatConditionIconSetIcon1.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.Greater
        FormatConditionIconSetIcon2.PredefinedName = "Symbols3_2.png"
        FormatConditionIconSetIcon2.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.Greater
        FormatConditionIconSetIcon3.PredefinedName = "Symbols3_1.png"
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon1)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon2)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon3)
        FormatConditionIconSet1.Name = "PositiveNegativeTriangles"
        FormatConditionIconSet1.ValueType = DevExpress.XtraEditors.FormatConditionValueType.Automatic
        FormatConditionRuleIconSet1.IconSet = FormatConditionIconSet1
        GridFormatRule3.Rule = FormatConditionRuleIconSet1
        Me.AdvBandedGridView1.FormatRules.Add(GridFormatRule1)
        Me.AdvBandedGridView1.FormatRules.Add(GridFormatRule2)
        Me.AdvBandedGridView1.FormatRules.Add(GridFormatRule3)
        Me.AdvBandedGridView1.GridControl = Me.GridControl1
        Me.AdvBandedGridView1.Name = "AdvBandedGridView1"
        Me.AdvBandedGridView1.OptionsBehavior.Editable = False
        Me.AdvBandedGridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.AdvBandedGridView1.OptionsView.ColumnAutoWidth = True
        Me.AdvBandedGridView1.OptionsView.ShowGroupPanel = False
        Me.AdvBandedGridView1.OptionsView.ShowIndicator = False
        Me.AdvBandedGridView1.RowHeight = 28
        '
        'gridBand3
        '
        Me.gridBand3.Caption = "gridBand3"
        Me.gridBand3.Columns.Add(Me.colOf)
        Me.gridBand3.Image = CType(resources.GetObject("gridBand3.Image"), System.Drawing.Image)
        Me.gridBand3.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.gridBand3.Name = "gridBand3"
        Me.gridBand3.OptionsBand.ShowCaption = False
        Me.gridBand3.OptionsBand.ShowInCustomizationForm = False
        Me.gridBand3.VisibleIndex = 0
        Me.gridBand3.Width = 75
        '
        'colOf
        '
        Me.colOf.AutoFillDown = True
        Me.colOf.Caption = "Month"
        Me.colOf.FieldName = "Of"
        Me.colOf.Name = "colOf"
        Me.colOf.Visible = True
        '
        'GridBand1
        '
        Me.GridBand1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand1.Caption = "Sale"
        Me.GridBand1.Columns.Add(Me.colSale)
        Me.GridBand1.Columns.Add(Me.colSale_IGST)
        Me.GridBand1.Columns.Add(Me.colSale_CGST)
        Me.GridBand1.Columns.Add(Me.colSale_SGST)
        Me.GridBand1.Columns.Add(Me.colSale_CESS)
        Me.GridBand1.Columns.Add(Me.colSale_Tax)
        Me.GridBand1.Columns.Add(Me.colSale_Money)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 1
        Me.GridBand1.Width = 525
        '
        'colSale_IGST
        '
        Me.colSale_IGST.Caption = "IGST"
        Me.colSale_IGST.FieldName = "Sale_IGST"
        Me.colSale_IGST.Name = "colSale_IGST"
        Me.colSale_IGST.Visible = True
        '
        'colSale_CGST
        '
        Me.colSale_CGST.Caption = "CGST"
        Me.colSale_CGST.FieldName = "Sale_CGST"
        Me.colSale_CGST.Name = "colSale_CGST"
        Me.colSale_CGST.Visible = True
        '
        'colSale_SGST
        '
        Me.colSale_SGST.Caption = "SGST"
        Me.colSale_SGST.FieldName = "Sale_SGST"
        Me.colSale_SGST.Name = "colSale_SGST"
        Me.colSale_SGST.Visible = True
        '
        'colSale_CESS
        '
        Me.colSale_CESS.Caption = "CESS"
        Me.colSale_CESS.FieldName = "Sale_CESS"
        Me.colSale_CESS.Name = "colSale_CESS"
        Me.colSale_CESS.Visible = True
        '
        'colSale_Tax
        '
        Me.colSale_Tax.Caption = "Tax"
        Me.colSale_Tax.FieldName = "Sale_Tax"
        Me.colSale_Tax.Name = "colSale_Tax"
        Me.colSale_Tax.Visible = True
        '
        'gridBand2
        '
        Me.gridBand2.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand2.Caption = "Purchase"
        Me.gridBand2.Columns.Add(Me.colPurchase)
        Me.gridBand2.Columns.Add(Me.colPurchase_SGST)
        Me.gridBand2.Columns.Add(Me.colPurchase_CGST)
        Me.gridBand2.Columns.Add(Me.colPurchase_Tax)
        Me.gridBand2.Columns.Add(Me.colPurchase_IGST)
        Me.gridBand2.Columns.Add(Me.colPurchase_CESS)
        Me.gridBand2.Columns.Add(Me.colPurchase_Money)
        Me.gridBand2.Name = "gridBand2"
        Me.gridBand2.VisibleIndex = 2
        Me.gridBand2.Width = 525
        '
        'colPurchase
        '
        Me.colPurchase.Caption = "Total"
        Me.colPurchase.FieldName = "Purchase"
        Me.colPurchase.Name = "colPurchase"
        Me.colPurchase.Visible = True
        '
        'colPurchase_SGST
        '
        Me.colPurchase_SGST.Caption = "SGST"
        Me.colPurchase_SGST.FieldName = "Purchase_SGST"
        Me.colPurchase_SGST.Name = "colPurchase_SGST"
        Me.colPurchase_SGST.Visible = True
        '
        'colPurchase_CGST
        '
        Me.colPurchase_CGST.Caption = "CGST"
        Me.colPurchase_CGST.FieldName = "Purchase_CGST"
        Me.colPurchase_CGST.Name = "colPurchase_CGST"
        Me.colPurchase_CGST.Visible = True
        '
        'colPurchase_Tax
        '
        Me.colPurchase_Tax.Caption = "Tax"
        Me.colPurchase_Tax.FieldName = "Purchase_Tax"
        Me.colPurchase_Tax.Name = "colPurchase_Tax"
        Me.colPurchase_Tax.Visible = True
        '
        'colPurchase_IGST
        '
        Me.colPurchase_IGST.Caption = "IGST"
        Me.colPurchase_IGST.FieldName = "Purchase_IGST"
        Me.colPurchase_IGST.Name = "colPurchase_IGST"
        Me.colPurchase_IGST.Visible = True
        '
        'colPurchase_CESS
        '
        Me.colPurchase_CESS.Caption = "CESS"
        Me.colPurchase_CESS.FieldName = "Purchase_CESS"
        Me.colPurchase_CESS.Name = "colPurchase_CESS"
        Me.colPurchase_CESS.Visible = True
        '
        'gridBand4
        '
        Me.gridBand4.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand4.Caption = "(ST - PT)"
        Me.gridBand4.Columns.Add(Me.colDifference)
        Me.gridBand4.Name = "gridBand4"
        Me.gridBand4.VisibleIndex = 3
        Me.gridBand4.Width = 75
        '
        'AccordionControl1
        '
        Me.AccordionControl1.Controls.Add(Me.AccordionContentContainer1)
        Me.AccordionControl1.Controls.Add(Me.AccordionContentContainer2)
        Me.AccordionControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AccordionControl1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElement1})
        Me.AccordionControl1.Location = New System.Drawing.Point(0, 0)
        Me.AccordionControl1.Name = "AccordionControl1"
        Me.AccordionControl1.Size = New System.Drawing.Size(272, 430)
        Me.AccordionControl1.TabIndex = 0
        Me.AccordionControl1.Text = "AccordionControl1"
        '
        'AccordionContentContainer1
        '
        Me.AccordionContentContainer1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.AccordionContentContainer1.Appearance.Options.UseBackColor = True
        Me.AccordionContentContainer1.Controls.Add(Me.SeparatorControl1)
        Me.AccordionContentContainer1.Controls.Add(Me.ChartControl2)
        Me.AccordionContentContainer1.Controls.Add(Me.ChartControl3)
        Me.AccordionContentContainer1.Name = "AccordionContentContainer1"
        Me.AccordionContentContainer1.Size = New System.Drawing.Size(255, 162)
        Me.AccordionContentContainer1.TabIndex = 1
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.LineOrientation = System.Windows.Forms.Orientation.Vertical
        Me.SeparatorControl1.Location = New System.Drawing.Point(122, 0)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl1.Size = New System.Drawing.Size(7, 156)
        Me.SeparatorControl1.TabIndex = 3
        '
        'ChartControl2
        '
        Me.ChartControl2.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl2.DataBindings = Nothing
        XyDiagram2.AxisX.Alignment = DevExpress.XtraCharts.AxisAlignment.Zero
        XyDiagram2.AxisX.MinorCount = 1
        XyDiagram2.AxisX.Tickmarks.Visible = False
        XyDiagram2.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram2.AxisY.Alignment = DevExpress.XtraCharts.AxisAlignment.Zero
        XyDiagram2.AxisY.GridLines.Visible = False
        XyDiagram2.AxisY.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram2.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram2.DefaultPane.BorderVisible = False
        Me.ChartControl2.Diagram = XyDiagram2
        Me.ChartControl2.Legend.Name = "Default Legend"
        Me.ChartControl2.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Legend1.AlignmentHorizontal = DevExpress.XtraCharts.LegendAlignmentHorizontal.Left
        Legend1.AlignmentVertical = DevExpress.XtraCharts.LegendAlignmentVertical.TopOutside
        Legend1.Border.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        CustomLegendItem1.MarkerVisible = False
        CustomLegendItem1.Name = "SALE TAX"
        CustomLegendItem1.TextColor = System.Drawing.Color.OrangeRed
        Legend1.CustomItems.AddRange(New DevExpress.XtraCharts.CustomLegendItem() {CustomLegendItem1})
        Legend1.Name = "Legend1"
        Me.ChartControl2.Legends.AddRange(New DevExpress.XtraCharts.Legend() {Legend1})
        Me.ChartControl2.Location = New System.Drawing.Point(-1, 0)
        Me.ChartControl2.Name = "ChartControl2"
        Series3.Name = "Series 1"
        SeriesPoint9.ColorSerializable = "#D8D8D8"
        SeriesPoint10.ColorSerializable = "#A5A5A5"
        SeriesPoint11.ColorSerializable = "#7F7F7F"
        Series3.Points.AddRange(New DevExpress.XtraCharts.SeriesPoint() {SeriesPoint9, SeriesPoint10, SeriesPoint11})
        SideBySideBarSeriesView1.Border.Color = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer))
        Series3.View = SideBySideBarSeriesView1
        Me.ChartControl2.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series3}
        Me.ChartControl2.Size = New System.Drawing.Size(125, 156)
        Me.ChartControl2.TabIndex = 2
        '
        'ChartControl3
        '
        Me.ChartControl3.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartControl3.DataBindings = Nothing
        XyDiagram3.AxisX.Alignment = DevExpress.XtraCharts.AxisAlignment.Zero
        XyDiagram3.AxisX.MinorCount = 1
        XyDiagram3.AxisX.Tickmarks.Visible = False
        XyDiagram3.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram3.AxisY.Alignment = DevExpress.XtraCharts.AxisAlignment.Zero
        XyDiagram3.AxisY.GridLines.Visible = False
        XyDiagram3.AxisY.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram3.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram3.DefaultPane.BorderVisible = False
        Me.ChartControl3.Diagram = XyDiagram3
        Me.ChartControl3.Legend.Name = "Default Legend"
        Me.ChartControl3.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Legend2.AlignmentHorizontal = DevExpress.XtraCharts.LegendAlignmentHorizontal.Left
        Legend2.AlignmentVertical = DevExpress.XtraCharts.LegendAlignmentVertical.TopOutside
        Legend2.Border.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        CustomLegendItem2.MarkerVisible = False
        CustomLegendItem2.Name = "SALE TAX"
        CustomLegendItem2.TextColor = System.Drawing.Color.OrangeRed
        Legend2.CustomItems.AddRange(New DevExpress.XtraCharts.CustomLegendItem() {CustomLegendItem2})
        Legend2.Name = "Legend1"
        Me.ChartControl3.Legends.AddRange(New DevExpress.XtraCharts.Legend() {Legend2})
        Me.ChartControl3.Location = New System.Drawing.Point(130, 0)
        Me.ChartControl3.Name = "ChartControl3"
        Series4.Name = "Series 1"
        SeriesPoint12.ColorSerializable = "#D8D8D8"
        SeriesPoint13.ColorSerializable = "#A5A5A5"
        SeriesPoint14.ColorSerializable = "#7F7F7F"
        Series4.Points.AddRange(New DevExpress.XtraCharts.SeriesPoint() {SeriesPoint12, SeriesPoint13, SeriesPoint14})
        SideBySideBarSeriesView2.Border.Color = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer))
        Series4.View = SideBySideBarSeriesView2
        Me.ChartControl3.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series4}
        Me.ChartControl3.Size = New System.Drawing.Size(125, 156)
        Me.ChartControl3.TabIndex = 1
        '
        'AccordionContentContainer2
        '
        Me.AccordionContentContainer2.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.AccordionContentContainer2.Appearance.Options.UseBackColor = True
        Me.AccordionContentContainer2.Controls.Add(Me.GridControl2)
        Me.AccordionContentContainer2.Name = "AccordionContentContainer2"
        Me.AccordionContentContainer2.Size = New System.Drawing.Size(255, 197)
        Me.AccordionContentContainer2.TabIndex = 2
        '
        'GridControl2
        '
        Me.GridControl2.DataMember = "Business"
        Me.GridControl2.DataSource = Me.SqlDataSource1
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.MainView = Me.GridView1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(255, 197)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "JalteNix.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression1.ColumnName = "Business Name"
        Table1.MetaSerializable = "30|30|125|379"
        Table1.Name = "Business"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        Column2.Alias = "Count_id"
        ColumnExpression2.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Count
        ColumnExpression2.ColumnName = "id"
        Table2.MetaSerializable = "185|30|125|512"
        Table2.Name = "Sale Invoice"
        ColumnExpression2.Table = Table2
        Column2.Expression = ColumnExpression2
        Column3.Alias = "Expr"
        CustomExpression1.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        CustomExpression1.Expression = "TOINT([Sale Invoice.Grand Total])"
        Column3.Expression = CustomExpression1
        Column4.Alias = "Count_id_1"
        ColumnExpression3.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Count
        ColumnExpression3.ColumnName = "id"
        Table3.MetaSerializable = "340|30|125|417"
        Table3.Name = "Purchase Invoice"
        ColumnExpression3.Table = Table3
        Column4.Expression = ColumnExpression3
        Column5.Alias = "Expr_1"
        CustomExpression2.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        CustomExpression2.Expression = "TOINT([Purchase Invoice.Grand Total])"
        Column5.Expression = CustomExpression2
        SelectQuery1.Columns.Add(Column1)
        SelectQuery1.Columns.Add(Column2)
        SelectQuery1.Columns.Add(Column3)
        SelectQuery1.Columns.Add(Column4)
        SelectQuery1.Columns.Add(Column5)
        SelectQuery1.FilterString = "[Sale Invoice.Invoice Date] Between(?Parameter2, ?Parameter3) And [Business.Compa" & _
            "ny Code] = ?Parameter1"
        SelectQuery1.GroupFilterString = ""
        ColumnExpression4.ColumnName = "Business Name"
        ColumnExpression4.Table = Table1
        Group1.Expression = ColumnExpression4
        SelectQuery1.Groups.Add(Group1)
        SelectQuery1.Name = "Business"
        QueryParameter1.Name = "Parameter1"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "1028"
        QueryParameter2.Name = "Parameter2"
        QueryParameter2.Type = GetType(Date)
        QueryParameter2.ValueInfo = "2017-11-01"
        QueryParameter3.Name = "Parameter3"
        QueryParameter3.Type = GetType(Date)
        QueryParameter3.ValueInfo = "2017-11-30"
        SelectQuery1.Parameters.Add(QueryParameter1)
        SelectQuery1.Parameters.Add(QueryParameter2)
        SelectQuery1.Parameters.Add(QueryParameter3)
        RelationColumnInfo1.NestedKeyColumn = "Business Name"
        RelationColumnInfo1.ParentKeyColumn = "id"
        Join1.KeyColumns.Add(RelationColumnInfo1)
        Join1.Nested = Table2
        Join1.Parent = Table1
        Join1.Type = DevExpress.Xpo.DB.JoinType.LeftOuter
        RelationColumnInfo2.NestedKeyColumn = "Vendor Name"
        RelationColumnInfo2.ParentKeyColumn = "id"
        Join2.KeyColumns.Add(RelationColumnInfo2)
        Join2.Nested = Table3
        Join2.Parent = Table1
        Join2.Type = DevExpress.Xpo.DB.JoinType.LeftOuter
        SelectQuery1.Relations.Add(Join1)
        SelectQuery1.Relations.Add(Join2)
        SelectQuery1.Tables.Add(Table1)
        SelectQuery1.Tables.Add(Table2)
        SelectQuery1.Tables.Add(Table3)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBusinessName, Me.colCount_id, Me.colExpr, Me.colCount_id_1, Me.colExpr_1, Me.GridColumn1})
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridView1.Name = "GridView1"
        '
        'colBusinessName
        '
        Me.colBusinessName.FieldName = "Business Name"
        Me.colBusinessName.Name = "colBusinessName"
        Me.colBusinessName.Visible = True
        Me.colBusinessName.VisibleIndex = 0
        Me.colBusinessName.Width = 46
        '
        'colCount_id
        '
        Me.colCount_id.FieldName = "Count_id"
        Me.colCount_id.Name = "colCount_id"
        Me.colCount_id.Visible = True
        Me.colCount_id.VisibleIndex = 1
        Me.colCount_id.Width = 76
        '
        'colExpr
        '
        Me.colExpr.FieldName = "Expr"
        Me.colExpr.Name = "colExpr"
        Me.colExpr.Visible = True
        Me.colExpr.VisibleIndex = 2
        Me.colExpr.Width = 82
        '
        'colCount_id_1
        '
        Me.colCount_id_1.FieldName = "Count_id_1"
        Me.colCount_id_1.Name = "colCount_id_1"
        Me.colCount_id_1.Visible = True
        Me.colCount_id_1.VisibleIndex = 3
        Me.colCount_id_1.Width = 20
        '
        'colExpr_1
        '
        Me.colExpr_1.FieldName = "Expr_1"
        Me.colExpr_1.Name = "colExpr_1"
        Me.colExpr_1.Visible = True
        Me.colExpr_1.VisibleIndex = 4
        Me.colExpr_1.Width = 20
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Sale"
        Me.GridColumn1.FieldName = "GridColumn1"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.UnboundExpression = "'(' + [Count_id] + ') ' + [Expr]"
        Me.GridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 5
        '
        'AccordionControlElement1
        '
        Me.AccordionControlElement1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElement2, Me.AccordionControlElement4})
        Me.AccordionControlElement1.Expanded = True
        Me.AccordionControlElement1.Name = "AccordionControlElement1"
        Me.AccordionControlElement1.Text = "Diagnosis"
        '
        'AccordionControlElement2
        '
        Me.AccordionControlElement2.Appearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AccordionControlElement2.Appearance.Disabled.Options.UseFont = True
        Me.AccordionControlElement2.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AccordionControlElement2.Appearance.Hovered.Options.UseFont = True
        Me.AccordionControlElement2.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AccordionControlElement2.Appearance.Normal.Options.UseFont = True
        Me.AccordionControlElement2.Appearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AccordionControlElement2.Appearance.Pressed.Options.UseFont = True
        Me.AccordionControlElement2.ContentContainer = Me.AccordionContentContainer1
        Me.AccordionControlElement2.Expanded = True
        Me.AccordionControlElement2.Name = "AccordionControlElement2"
        Me.AccordionControlElement2.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElement2.Text = "Taxation"
        '
        'AccordionControlElement4
        '
        Me.AccordionControlElement4.Appearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AccordionControlElement4.Appearance.Disabled.Options.UseFont = True
        Me.AccordionControlElement4.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AccordionControlElement4.Appearance.Hovered.Options.UseFont = True
        Me.AccordionControlElement4.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AccordionControlElement4.Appearance.Normal.Options.UseFont = True
        Me.AccordionControlElement4.Appearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AccordionControlElement4.Appearance.Pressed.Options.UseFont = True
        Me.AccordionControlElement4.ContentContainer = Me.AccordionContentContainer2
        Me.AccordionControlElement4.Expanded = True
        Me.AccordionControlElement4.Name = "AccordionControlElement4"
        Me.AccordionControlElement4.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElement4.Text = "Business"
        '
        'MonthlyReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.OfficeNavigationBar1)
        Me.Name = "MonthlyReport"
        Me.Size = New System.Drawing.Size(981, 475)
        CType(Me.OfficeNavigationBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.monthly_ReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SplineAreaSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SplineAreaSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccordionControl1.ResumeLayout(False)
        Me.AccordionContentContainer1.ResumeLayout(False)
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccordionContentContainer2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OfficeNavigationBar1 As DevExpress.XtraBars.Navigation.OfficeNavigationBar
    Friend WithEvents monthly_ReportsBindingSource As BindingSource
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents AdvBandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colOf As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colSale As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSale_IGST As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSale_CGST As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSale_SGST As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSale_CESS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSale_Tax As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSale_Money As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colPurchase As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPurchase_SGST As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPurchase_CGST As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPurchase_Tax As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPurchase_IGST As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPurchase_CESS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPurchase_Money As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colDifference As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents Timer1 As Timer
    Friend WithEvents AccordionControl1 As DevExpress.XtraBars.Navigation.AccordionControl
    Friend WithEvents AccordionContentContainer1 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents ChartControl2 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents ChartControl3 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents AccordionContentContainer2 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colBusinessName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCount_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCount_id_1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpr_1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AccordionControlElement1 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElement2 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElement4 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NavigationBarItem2 As DevExpress.XtraBars.Navigation.NavigationBarItem
    Friend WithEvents NavigationBarItem3 As DevExpress.XtraBars.Navigation.NavigationBarItem
    Friend WithEvents NavigationBarItem1 As DevExpress.XtraBars.Navigation.NavigationBarItem
End Class
