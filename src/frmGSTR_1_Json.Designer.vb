<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGSTR_1_Json
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group1 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group2 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group3 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim ColumnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter3 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join1 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo1 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Table2 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGSTR_1_Json))
        Dim SelectQuery2 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table3 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim CustomExpression1 As DevExpress.DataAccess.Sql.CustomExpression = New DevExpress.DataAccess.Sql.CustomExpression()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table4 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression19 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column18 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression20 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group4 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim ColumnExpression21 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group5 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim CustomExpression2 As DevExpress.DataAccess.Sql.CustomExpression = New DevExpress.DataAccess.Sql.CustomExpression()
        Dim QueryParameter4 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter5 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter6 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter7 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join2 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo2 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Table5 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Join3 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo3 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim SelectQuery3 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column19 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression22 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table6 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column20 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim CustomExpression3 As DevExpress.DataAccess.Sql.CustomExpression = New DevExpress.DataAccess.Sql.CustomExpression()
        Dim Column21 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim CustomExpression4 As DevExpress.DataAccess.Sql.CustomExpression = New DevExpress.DataAccess.Sql.CustomExpression()
        Dim Column22 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression23 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table7 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column23 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression24 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column24 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression25 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column25 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression26 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column26 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression27 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group6 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim ColumnExpression28 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group7 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim CustomExpression5 As DevExpress.DataAccess.Sql.CustomExpression = New DevExpress.DataAccess.Sql.CustomExpression()
        Dim Group8 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim CustomExpression6 As DevExpress.DataAccess.Sql.CustomExpression = New DevExpress.DataAccess.Sql.CustomExpression()
        Dim QueryParameter8 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter9 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter10 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter11 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join4 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo4 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Table8 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Join5 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo5 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Table9 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Join6 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo6 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.DB_GroupBy_GSTTin = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSum_Quantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSum_TaxableValues = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colpos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colrt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsply_ty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltxval = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coliamt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsamt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcamt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcsamt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SqlDataSource2 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit1.Location = New System.Drawing.Point(3, 3)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit1.Size = New System.Drawing.Size(375, 173)
        Me.PictureEdit1.TabIndex = 0
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(12, 27)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.AllowAnimationOnValueChanged = DevExpress.Utils.DefaultBoolean.[True]
        Me.ProgressBarControl1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ProgressBarControl1.Properties.FlowAnimationEnabled = True
        Me.ProgressBarControl1.Properties.ShowTitle = True
        Me.ProgressBarControl1.ShowProgressInTaskBar = True
        Me.ProgressBarControl1.Size = New System.Drawing.Size(349, 18)
        Me.ProgressBarControl1.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(69, 14)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Processing..."
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Enabled = False
        Me.SimpleButton1.Image = My.Resources.Resources.icon1
        Me.SimpleButton1.Location = New System.Drawing.Point(275, 53)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(85, 27)
        Me.SimpleButton1.TabIndex = 3
        Me.SimpleButton1.Text = "Wait..."
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(-1, 178)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl1.Size = New System.Drawing.Size(393, 9)
        Me.SeparatorControl1.TabIndex = 4
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.ProgressBarControl1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Location = New System.Drawing.Point(-1, 184)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(393, 100)
        Me.PanelControl1.TabIndex = 5
        '
        'DB_GroupBy_GSTTin
        '
        Me.DB_GroupBy_GSTTin.ConnectionName = "JalteNix.Settings.DrateNex_OfficeConnectionString"
        Me.DB_GroupBy_GSTTin.Name = "DB_GroupBy_GSTTin"
        ColumnExpression1.ColumnName = "HSN/SAC"
        Table1.MetaSerializable = "195|30|195|474"
        Table1.Name = "Sale Invoice Item List"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        ColumnExpression2.ColumnName = "Type"
        ColumnExpression2.Table = Table1
        Column2.Expression = ColumnExpression2
        Column3.Alias = "Sum_Quantity"
        ColumnExpression3.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression3.ColumnName = "Quantity"
        ColumnExpression3.Table = Table1
        Column3.Expression = ColumnExpression3
        Column4.Alias = "Sum_Total Amt."
        ColumnExpression4.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression4.ColumnName = "Total Amt."
        ColumnExpression4.Table = Table1
        Column4.Expression = ColumnExpression4
        Column5.Alias = "Sum_Taxable Values"
        ColumnExpression5.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression5.ColumnName = "Taxable Values"
        ColumnExpression5.Table = Table1
        Column5.Expression = ColumnExpression5
        Column6.Alias = "Sum_SGST Amt."
        ColumnExpression6.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression6.ColumnName = "SGST Amt."
        ColumnExpression6.Table = Table1
        Column6.Expression = ColumnExpression6
        Column7.Alias = "Sum_CGST Amt."
        ColumnExpression7.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression7.ColumnName = "CGST Amt."
        ColumnExpression7.Table = Table1
        Column7.Expression = ColumnExpression7
        Column8.Alias = "Sum_IGST Amt."
        ColumnExpression8.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression8.ColumnName = "IGST Amt."
        ColumnExpression8.Table = Table1
        Column8.Expression = ColumnExpression8
        Column9.Alias = "Sum_CESS Amt."
        ColumnExpression9.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression9.ColumnName = "CESS Amt."
        ColumnExpression9.Table = Table1
        Column9.Expression = ColumnExpression9
        ColumnExpression10.ColumnName = "Description"
        ColumnExpression10.Table = Table1
        Column10.Expression = ColumnExpression10
        SelectQuery1.Columns.Add(Column1)
        SelectQuery1.Columns.Add(Column2)
        SelectQuery1.Columns.Add(Column3)
        SelectQuery1.Columns.Add(Column4)
        SelectQuery1.Columns.Add(Column5)
        SelectQuery1.Columns.Add(Column6)
        SelectQuery1.Columns.Add(Column7)
        SelectQuery1.Columns.Add(Column8)
        SelectQuery1.Columns.Add(Column9)
        SelectQuery1.Columns.Add(Column10)
        SelectQuery1.FilterString = "StartsWith([Sale Invoice.Month], ?month) And [Sale Invoice.Year] = ?year And [Sa" & _
    "le Invoice.Company Code] = ?ccode"
        SelectQuery1.GroupFilterString = ""
        ColumnExpression11.ColumnName = "HSN/SAC"
        ColumnExpression11.Table = Table1
        Group1.Expression = ColumnExpression11
        ColumnExpression12.ColumnName = "Type"
        ColumnExpression12.Table = Table1
        Group2.Expression = ColumnExpression12
        ColumnExpression13.ColumnName = "Description"
        ColumnExpression13.Table = Table1
        Group3.Expression = ColumnExpression13
        SelectQuery1.Groups.Add(Group1)
        SelectQuery1.Groups.Add(Group2)
        SelectQuery1.Groups.Add(Group3)
        SelectQuery1.MetaSerializable = "20|20|100|154"
        SelectQuery1.Name = "Sale Invoice"
        QueryParameter1.Name = "ccode"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "1036"
        QueryParameter2.Name = "month"
        QueryParameter2.Type = GetType(String)
        QueryParameter2.ValueInfo = "November"
        QueryParameter3.Name = "year"
        QueryParameter3.Type = GetType(Integer)
        QueryParameter3.ValueInfo = "2017"
        SelectQuery1.Parameters.Add(QueryParameter1)
        SelectQuery1.Parameters.Add(QueryParameter2)
        SelectQuery1.Parameters.Add(QueryParameter3)
        RelationColumnInfo1.NestedKeyColumn = "Invoice Code"
        RelationColumnInfo1.ParentKeyColumn = "id"
        Join1.KeyColumns.Add(RelationColumnInfo1)
        Join1.Nested = Table1
        Table2.MetaSerializable = "40|20|125|550"
        Table2.Name = "Sale Invoice"
        Join1.Parent = Table2
        SelectQuery1.Relations.Add(Join1)
        SelectQuery1.Tables.Add(Table2)
        SelectQuery1.Tables.Add(Table1)
        Me.DB_GroupBy_GSTTin.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.DB_GroupBy_GSTTin.ResultSchemaSerializable = resources.GetString("DB_GroupBy_GSTTin.ResultSchemaSerializable")
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Sale Invoice"
        Me.GridControl1.DataSource = Me.DB_GroupBy_GSTTin
        Me.GridControl1.Location = New System.Drawing.Point(12, 3)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(368, 169)
        Me.GridControl1.TabIndex = 6
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colType, Me.colSum_Quantity, Me.GridColumn2, Me.colSum_TaxableValues, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.colDescription})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "HSN/SAC"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'colType
        '
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.Visible = True
        Me.colType.VisibleIndex = 1
        '
        'colSum_Quantity
        '
        Me.colSum_Quantity.FieldName = "Sum_Quantity"
        Me.colSum_Quantity.Name = "colSum_Quantity"
        Me.colSum_Quantity.Visible = True
        Me.colSum_Quantity.VisibleIndex = 2
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "Sum_Total Amt."
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        '
        'colSum_TaxableValues
        '
        Me.colSum_TaxableValues.FieldName = "Sum_Taxable Values"
        Me.colSum_TaxableValues.Name = "colSum_TaxableValues"
        Me.colSum_TaxableValues.Visible = True
        Me.colSum_TaxableValues.VisibleIndex = 4
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "Sum_SGST Amt."
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 5
        '
        'GridColumn4
        '
        Me.GridColumn4.FieldName = "Sum_CGST Amt."
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 6
        '
        'GridColumn5
        '
        Me.GridColumn5.FieldName = "Sum_IGST Amt."
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 7
        '
        'GridColumn6
        '
        Me.GridColumn6.FieldName = "Sum_CESS Amt."
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 8
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 9
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "JalteNix.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Column11.Alias = "pos"
        ColumnExpression14.ColumnName = "Tin"
        Table3.MetaSerializable = "545|30|125|134"
        Table3.Name = "State"
        ColumnExpression14.Table = Table3
        Column11.Expression = ColumnExpression14
        Column12.Alias = "sply_ty"
        CustomExpression1.Expression = "iif([State.State]=?State,'INTRA','INTER')"
        Column12.Expression = CustomExpression1
        Column13.Alias = "txval"
        ColumnExpression15.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression15.ColumnName = "Total Taxable"
        Table4.MetaSerializable = "40|20|125|723"
        Table4.Name = "Sale Invoice"
        ColumnExpression15.Table = Table4
        Column13.Expression = ColumnExpression15
        Column14.Alias = "iamt"
        ColumnExpression16.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression16.ColumnName = "Total IGST"
        ColumnExpression16.Table = Table4
        Column14.Expression = ColumnExpression16
        Column15.Alias = "samt"
        ColumnExpression17.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression17.ColumnName = "Total SGST"
        ColumnExpression17.Table = Table4
        Column15.Expression = ColumnExpression17
        Column16.Alias = "camt"
        ColumnExpression18.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression18.ColumnName = "Total CGST"
        ColumnExpression18.Table = Table4
        Column16.Expression = ColumnExpression18
        Column17.Alias = "csamt"
        ColumnExpression19.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression19.ColumnName = "Total CESS"
        ColumnExpression19.Table = Table4
        Column17.Expression = ColumnExpression19
        Column18.Alias = "rt"
        ColumnExpression20.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression20.ColumnName = "Total Tax"
        ColumnExpression20.Table = Table4
        Column18.Expression = ColumnExpression20
        SelectQuery2.Columns.Add(Column11)
        SelectQuery2.Columns.Add(Column12)
        SelectQuery2.Columns.Add(Column13)
        SelectQuery2.Columns.Add(Column14)
        SelectQuery2.Columns.Add(Column15)
        SelectQuery2.Columns.Add(Column16)
        SelectQuery2.Columns.Add(Column17)
        SelectQuery2.Columns.Add(Column18)
        SelectQuery2.FilterString = "[Sale Invoice.Company Code] = ?ccode And StartsWith([Sale Invoice.Month], ?month" & _
    ") And [Sale Invoice.Year] = ?year"
        SelectQuery2.GroupFilterString = ""
        ColumnExpression21.ColumnName = "Tin"
        ColumnExpression21.Table = Table3
        Group4.Expression = ColumnExpression21
        CustomExpression2.Expression = "iif([State.State]=?State,'INTRA','INTER')"
        Group5.Expression = CustomExpression2
        SelectQuery2.Groups.Add(Group4)
        SelectQuery2.Groups.Add(Group5)
        SelectQuery2.MetaSerializable = "20|20|100|154"
        SelectQuery2.Name = "Sale Invoice"
        QueryParameter4.Name = "ccode"
        QueryParameter4.Type = GetType(Integer)
        QueryParameter4.ValueInfo = "1036"
        QueryParameter5.Name = "month"
        QueryParameter5.Type = GetType(String)
        QueryParameter5.ValueInfo = "November"
        QueryParameter6.Name = "year"
        QueryParameter6.Type = GetType(Integer)
        QueryParameter6.ValueInfo = "2017"
        QueryParameter7.Name = "State"
        QueryParameter7.Type = GetType(String)
        QueryParameter7.ValueInfo = "Andhra Pradesh"
        SelectQuery2.Parameters.Add(QueryParameter4)
        SelectQuery2.Parameters.Add(QueryParameter5)
        SelectQuery2.Parameters.Add(QueryParameter6)
        SelectQuery2.Parameters.Add(QueryParameter7)
        RelationColumnInfo2.NestedKeyColumn = "id"
        RelationColumnInfo2.ParentKeyColumn = "Business Name"
        Join2.KeyColumns.Add(RelationColumnInfo2)
        Table5.MetaSerializable = "390|30|125|381"
        Table5.Name = "Business"
        Join2.Nested = Table5
        Join2.Parent = Table4
        RelationColumnInfo3.NestedKeyColumn = "State"
        RelationColumnInfo3.ParentKeyColumn = "State"
        Join3.KeyColumns.Add(RelationColumnInfo3)
        Join3.Nested = Table3
        Join3.Parent = Table5
        SelectQuery2.Relations.Add(Join2)
        SelectQuery2.Relations.Add(Join3)
        SelectQuery2.Tables.Add(Table4)
        SelectQuery2.Tables.Add(Table5)
        SelectQuery2.Tables.Add(Table3)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery2})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'GridControl2
        '
        Me.GridControl2.DataMember = "Sale Invoice"
        Me.GridControl2.DataSource = Me.SqlDataSource1
        Me.GridControl2.Location = New System.Drawing.Point(409, 95)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(368, 169)
        Me.GridControl2.TabIndex = 7
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Visible = False
        '
        'GridView2
        '
        Me.GridView2.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.GroupRow.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colpos, Me.colrt, Me.colsply_ty, Me.coltxval, Me.coliamt, Me.colsamt, Me.colcamt, Me.colcsamt})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.GridView2.OptionsView.ShowFooter = True
        '
        'colpos
        '
        Me.colpos.FieldName = "pos"
        Me.colpos.Name = "colpos"
        Me.colpos.Visible = True
        Me.colpos.VisibleIndex = 0
        '
        'colrt
        '
        Me.colrt.FieldName = "rt"
        Me.colrt.Name = "colrt"
        Me.colrt.Visible = True
        Me.colrt.VisibleIndex = 1
        '
        'colsply_ty
        '
        Me.colsply_ty.FieldName = "sply_ty"
        Me.colsply_ty.Name = "colsply_ty"
        Me.colsply_ty.Visible = True
        Me.colsply_ty.VisibleIndex = 2
        '
        'coltxval
        '
        Me.coltxval.FieldName = "txval"
        Me.coltxval.Name = "coltxval"
        Me.coltxval.Visible = True
        Me.coltxval.VisibleIndex = 3
        '
        'coliamt
        '
        Me.coliamt.FieldName = "iamt"
        Me.coliamt.Name = "coliamt"
        Me.coliamt.Visible = True
        Me.coliamt.VisibleIndex = 4
        '
        'colsamt
        '
        Me.colsamt.FieldName = "samt"
        Me.colsamt.Name = "colsamt"
        Me.colsamt.Visible = True
        Me.colsamt.VisibleIndex = 5
        '
        'colcamt
        '
        Me.colcamt.FieldName = "camt"
        Me.colcamt.Name = "colcamt"
        Me.colcamt.Visible = True
        Me.colcamt.VisibleIndex = 6
        '
        'colcsamt
        '
        Me.colcsamt.FieldName = "csamt"
        Me.colcsamt.Name = "colcsamt"
        Me.colcsamt.Visible = True
        Me.colcsamt.VisibleIndex = 7
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionName = "JalteNix.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        Column19.Alias = "pos"
        ColumnExpression22.ColumnName = "Tin"
        Table6.MetaSerializable = "545|30|125|134"
        Table6.Name = "State"
        ColumnExpression22.Table = Table6
        Column19.Expression = ColumnExpression22
        Column20.Alias = "rt"
        CustomExpression3.Expression = "[Sale Invoice Item List.IGST]+[Sale Invoice Item List.SGST]+[Sale Invoice Item L" & _
    "ist.CGST]+[Sale Invoice Item List.CESS]"
        Column20.Expression = CustomExpression3
        Column21.Alias = "sply_ty"
        CustomExpression4.Expression = "iif([State.State]=?State,'INTRA','INTER')"
        Column21.Expression = CustomExpression4
        Column22.Alias = "txval"
        ColumnExpression23.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression23.ColumnName = "Taxable Values"
        Table7.MetaSerializable = "40|20|125|723"
        Table7.Name = "Sale Invoice"
        ColumnExpression23.Table = Table8
        Column22.Expression = ColumnExpression23
        Column23.Alias = "iamt"
        ColumnExpression24.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression24.ColumnName = "IGST Amt."
        ColumnExpression24.Table = Table8
        Column23.Expression = ColumnExpression24
        Column24.Alias = "samt"
        ColumnExpression25.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression25.ColumnName = "SGST Amt."
        ColumnExpression25.Table = Table8
        Column24.Expression = ColumnExpression25
        Column25.Alias = "camt"
        ColumnExpression26.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression26.ColumnName = "CGST Amt."
        ColumnExpression26.Table = Table8
        Column25.Expression = ColumnExpression26
        Column26.Alias = "csamt"
        ColumnExpression27.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression27.ColumnName = "CESS Amt."
        ColumnExpression27.Table = Table8
        Column26.Expression = ColumnExpression27
        SelectQuery3.Columns.Add(Column19)
        SelectQuery3.Columns.Add(Column20)
        SelectQuery3.Columns.Add(Column21)
        SelectQuery3.Columns.Add(Column22)
        SelectQuery3.Columns.Add(Column23)
        SelectQuery3.Columns.Add(Column24)
        SelectQuery3.Columns.Add(Column25)
        SelectQuery3.Columns.Add(Column26)
        SelectQuery3.FilterString = "[Sale Invoice.Company Code] = ?ccode And StartsWith([Sale Invoice.Month], ?month" & _
    ") And [Sale Invoice.Year] = ?year"
        SelectQuery3.GroupFilterString = ""
        ColumnExpression28.ColumnName = "Tin"
        ColumnExpression28.Table = Table6
        Group6.Expression = ColumnExpression28
        CustomExpression5.Expression = "[Sale Invoice Item List.IGST]+[Sale Invoice Item List.SGST]+[Sale Invoice Item L" & _
    "ist.CGST]+[Sale Invoice Item List.CESS]"
        Group7.Expression = CustomExpression5
        CustomExpression6.Expression = "iif([State.State]=?State,'INTRA','INTER')"
        Group8.Expression = CustomExpression6
        SelectQuery3.Groups.Add(Group6)
        SelectQuery3.Groups.Add(Group7)
        SelectQuery3.Groups.Add(Group8)
        SelectQuery3.MetaSerializable = "20|20|100|154"
        SelectQuery3.Name = "Sale Invoice"
        QueryParameter8.Name = "ccode"
        QueryParameter8.Type = GetType(Integer)
        QueryParameter8.ValueInfo = "1036"
        QueryParameter9.Name = "month"
        QueryParameter9.Type = GetType(String)
        QueryParameter9.ValueInfo = "November"
        QueryParameter10.Name = "year"
        QueryParameter10.Type = GetType(Integer)
        QueryParameter10.ValueInfo = "2017"
        QueryParameter11.Name = "State"
        QueryParameter11.Type = GetType(String)
        QueryParameter11.ValueInfo = "Andhra Pradesh"
        SelectQuery3.Parameters.Add(QueryParameter8)
        SelectQuery3.Parameters.Add(QueryParameter9)
        SelectQuery3.Parameters.Add(QueryParameter10)
        SelectQuery3.Parameters.Add(QueryParameter11)
        RelationColumnInfo4.NestedKeyColumn = "Invoice Code"
        RelationColumnInfo4.ParentKeyColumn = "id"
        Join4.KeyColumns.Add(RelationColumnInfo4)
        Table8.MetaSerializable = "195|30|165|666"
        Table8.Name = "Sale Invoice Item List"
        Join4.Nested = Table8
        Join4.Parent = Table7
        RelationColumnInfo5.NestedKeyColumn = "id"
        RelationColumnInfo5.ParentKeyColumn = "Business Name"
        Join5.KeyColumns.Add(RelationColumnInfo5)
        Table9.MetaSerializable = "390|30|125|381"
        Table9.Name = "Business"
        Join5.Nested = Table9
        Join5.Parent = Table7
        RelationColumnInfo6.NestedKeyColumn = "State"
        RelationColumnInfo6.ParentKeyColumn = "State"
        Join6.KeyColumns.Add(RelationColumnInfo6)
        Join6.Nested = Table6
        Join6.Parent = Table9
        SelectQuery3.Relations.Add(Join4)
        SelectQuery3.Relations.Add(Join5)
        SelectQuery3.Relations.Add(Join6)
        SelectQuery3.Tables.Add(Table7)
        SelectQuery3.Tables.Add(Table8)
        SelectQuery3.Tables.Add(Table9)
        SelectQuery3.Tables.Add(Table6)
        Me.SqlDataSource2.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery3})
        Me.SqlDataSource2.ResultSchemaSerializable = resources.GetString("SqlDataSource2.ResultSchemaSerializable")
        '
        'frmGSTR_1_Json
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 270)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.SeparatorControl1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PictureEdit1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmGSTR_1_Json"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DB_GroupBy_GSTTin As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSum_Quantity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSum_TaxableValues As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colpos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colrt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsply_ty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltxval As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coliamt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsamt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcamt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcsamt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SqlDataSource2 As DevExpress.DataAccess.Sql.SqlDataSource
End Class
