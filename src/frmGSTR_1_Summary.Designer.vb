<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGSTR_1_Summary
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
        Dim Table2 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table3 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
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
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter3 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join1 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo1 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Join2 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo2 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGSTR_1_Summary))
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim QueryParameter4 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter5 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter6 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim CustomSqlQuery2 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim QueryParameter7 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter8 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter9 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim CustomSqlQuery3 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim QueryParameter10 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter11 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter12 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPage1 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.TabNavigationPage2 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.TabNavigationPage3 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.TabNavigationPage4 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.TabNavigationPage5 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGSTTin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCount_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSum_TaxableValues = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSum_TotalTax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.SqlDataSource2 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCount_id1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSum_TaxableValues1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSum_TotalTax1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRole = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.SqlDataSource3 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCount_id2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSum_TaxableValues2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSum_TotalTax2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRole1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.SqlDataSource4 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSum_TaxableValues3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSum_TotalTax3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.TabNavigationPage5.SuspendLayout()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 245)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(597, 40)
        Me.PanelControl1.TabIndex = 0
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Image = Global.JalteNix.My.Resources.Resources.check__1_
        Me.SimpleButton2.Location = New System.Drawing.Point(507, 6)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(71, 27)
        Me.SimpleButton2.TabIndex = 1
        Me.SimpleButton2.Text = "Ok"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = Global.JalteNix.My.Resources.Resources.FindByDateMenu
        Me.SimpleButton1.Location = New System.Drawing.Point(10, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(149, 32)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Preview Report"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "JalteNix.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression1.ColumnName = "GST Tin"
        Table1.MetaSerializable = "340|30|125|379"
        Table1.Name = "Business"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        Column2.Alias = "Count_id"
        ColumnExpression2.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Count
        ColumnExpression2.ColumnName = "id"
        Table2.MetaSerializable = "30|30|125|550"
        Table2.Name = "Sale Invoice"
        ColumnExpression2.Table = Table2
        Column2.Expression = ColumnExpression2
        Column3.Alias = "Sum_CGST Amt."
        ColumnExpression3.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression3.ColumnName = "CGST Amt."
        Table3.MetaSerializable = "185|30|125|474"
        Table3.Name = "Sale Invoice Item List"
        ColumnExpression3.Table = Table3
        Column3.Expression = ColumnExpression3
        Column4.Alias = "Sum_SGST Amt."
        ColumnExpression4.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression4.ColumnName = "SGST Amt."
        ColumnExpression4.Table = Table3
        Column4.Expression = ColumnExpression4
        Column5.Alias = "Sum_IGST Amt."
        ColumnExpression5.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression5.ColumnName = "IGST Amt."
        ColumnExpression5.Table = Table3
        Column5.Expression = ColumnExpression5
        Column6.Alias = "Sum_CESS Amt."
        ColumnExpression6.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression6.ColumnName = "CESS Amt."
        ColumnExpression6.Table = Table3
        Column6.Expression = ColumnExpression6
        Column7.Alias = "Sum_Taxable Values"
        ColumnExpression7.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression7.ColumnName = "Taxable Values"
        ColumnExpression7.Table = Table3
        Column7.Expression = ColumnExpression7
        Column8.Alias = "Sum_Total Amt."
        ColumnExpression8.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression8.ColumnName = "Total Amt."
        ColumnExpression8.Table = Table3
        Column8.Expression = ColumnExpression8
        Column9.Alias = "Sum_Total Tax"
        ColumnExpression9.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Max
        ColumnExpression9.ColumnName = "Total Tax"
        ColumnExpression9.Table = Table2
        Column9.Expression = ColumnExpression9
        ColumnExpression10.ColumnName = "Invoice ID"
        ColumnExpression10.Table = Table2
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
        SelectQuery1.FilterString = "Not IsNullOrEmpty([Business.GST Tin]) And [Sale Invoice.Year] = ?year And StartsW" &
    "ith([Sale Invoice.Month], ?month) And [Sale Invoice.Company Code] = ?ccode"
        SelectQuery1.GroupFilterString = ""
        ColumnExpression11.ColumnName = "GST Tin"
        ColumnExpression11.Table = Table1
        Group1.Expression = ColumnExpression11
        ColumnExpression12.ColumnName = "Invoice ID"
        ColumnExpression12.Table = Table2
        Group2.Expression = ColumnExpression12
        SelectQuery1.Groups.Add(Group1)
        SelectQuery1.Groups.Add(Group2)
        SelectQuery1.Name = "Sale Invoice"
        QueryParameter1.Name = "year"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "0"
        QueryParameter2.Name = "month"
        QueryParameter2.Type = GetType(String)
        QueryParameter3.Name = "ccode"
        QueryParameter3.Type = GetType(Integer)
        QueryParameter3.ValueInfo = "0"
        SelectQuery1.Parameters.Add(QueryParameter1)
        SelectQuery1.Parameters.Add(QueryParameter2)
        SelectQuery1.Parameters.Add(QueryParameter3)
        RelationColumnInfo1.NestedKeyColumn = "Invoice Code"
        RelationColumnInfo1.ParentKeyColumn = "id"
        Join1.KeyColumns.Add(RelationColumnInfo1)
        Join1.Nested = Table3
        Join1.Parent = Table2
        RelationColumnInfo2.NestedKeyColumn = "id"
        RelationColumnInfo2.ParentKeyColumn = "Business Name"
        Join2.KeyColumns.Add(RelationColumnInfo2)
        Join2.Nested = Table1
        Join2.Parent = Table2
        Join2.Type = DevExpress.Xpo.DB.JoinType.LeftOuter
        SelectQuery1.Relations.Add(Join1)
        SelectQuery1.Relations.Add(Join2)
        SelectQuery1.Tables.Add(Table2)
        SelectQuery1.Tables.Add(Table3)
        SelectQuery1.Tables.Add(Table1)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'TabPane1
        '
        Me.TabPane1.AllowTransitionAnimation = DevExpress.Utils.DefaultBoolean.[True]
        Me.TabPane1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPane1.Appearance.Options.UseFont = True
        Me.TabPane1.AppearanceButton.Hovered.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TabPane1.AppearanceButton.Hovered.Options.UseFont = True
        Me.TabPane1.AppearanceButton.Normal.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPane1.AppearanceButton.Normal.Options.UseFont = True
        Me.TabPane1.AppearanceButton.Pressed.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TabPane1.AppearanceButton.Pressed.ForeColor = System.Drawing.Color.OrangeRed
        Me.TabPane1.AppearanceButton.Pressed.Options.UseFont = True
        Me.TabPane1.AppearanceButton.Pressed.Options.UseForeColor = True
        Me.TabPane1.Controls.Add(Me.TabNavigationPage1)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage2)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage3)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage4)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage5)
        Me.TabPane1.Location = New System.Drawing.Point(0, 1)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabNavigationPage5, Me.TabNavigationPage1, Me.TabNavigationPage2, Me.TabNavigationPage3, Me.TabNavigationPage4})
        Me.TabPane1.RegularSize = New System.Drawing.Size(590, 237)
        Me.TabPane1.SelectedPage = Me.TabNavigationPage1
        Me.TabPane1.Size = New System.Drawing.Size(590, 237)
        Me.TabPane1.TabIndex = 2
        Me.TabPane1.Text = "TabPane1"
        Me.TabPane1.TransitionType = DevExpress.Utils.Animation.Transitions.Push
        '
        'TabNavigationPage1
        '
        Me.TabNavigationPage1.Caption = "B2B"
        Me.TabNavigationPage1.Name = "TabNavigationPage1"
        Me.TabNavigationPage1.Size = New System.Drawing.Size(572, 188)
        '
        'TabNavigationPage2
        '
        Me.TabNavigationPage2.Caption = "B2C Large"
        Me.TabNavigationPage2.Name = "TabNavigationPage2"
        Me.TabNavigationPage2.Size = New System.Drawing.Size(572, 188)
        '
        'TabNavigationPage3
        '
        Me.TabNavigationPage3.Caption = "B2C Small"
        Me.TabNavigationPage3.Name = "TabNavigationPage3"
        Me.TabNavigationPage3.Size = New System.Drawing.Size(572, 188)
        '
        'TabNavigationPage4
        '
        Me.TabNavigationPage4.Caption = "HSN Details"
        Me.TabNavigationPage4.Name = "TabNavigationPage4"
        Me.TabNavigationPage4.Size = New System.Drawing.Size(572, 188)
        '
        'TabNavigationPage5
        '
        Me.TabNavigationPage5.Caption = "OverView"
        Me.TabNavigationPage5.Controls.Add(Me.GridControl5)
        Me.TabNavigationPage5.Image = CType(resources.GetObject("TabNavigationPage5.Image"), System.Drawing.Image)
        Me.TabNavigationPage5.ItemShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.TabNavigationPage5.Name = "TabNavigationPage5"
        Me.TabNavigationPage5.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.TabNavigationPage5.Size = New System.Drawing.Size(572, 188)
        '
        'GridControl5
        '
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Location = New System.Drawing.Point(0, 0)
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.Size = New System.Drawing.Size(572, 188)
        Me.GridControl5.TabIndex = 0
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.GridControl = Me.GridControl5
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView5.RowHeight = 30
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Sale Invoice"
        Me.GridControl1.DataSource = Me.SqlDataSource1
        Me.GridControl1.Location = New System.Drawing.Point(644, 150)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(133, 108)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGSTTin, Me.colCount_id, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.colSum_TaxableValues, Me.GridColumn5, Me.colSum_TotalTax, Me.colInvoiceID})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'colGSTTin
        '
        Me.colGSTTin.FieldName = "GST Tin"
        Me.colGSTTin.Name = "colGSTTin"
        Me.colGSTTin.Visible = True
        Me.colGSTTin.VisibleIndex = 1
        '
        'colCount_id
        '
        Me.colCount_id.FieldName = "Count_id"
        Me.colCount_id.Name = "colCount_id"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Total CGST"
        Me.GridColumn1.FieldName = "Sum_CGST Amt."
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Total SGST"
        Me.GridColumn2.FieldName = "Sum_SGST Amt."
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Total IGST"
        Me.GridColumn3.FieldName = "Sum_IGST Amt."
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 4
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Total CESS"
        Me.GridColumn4.FieldName = "Sum_CESS Amt."
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 5
        '
        'colSum_TaxableValues
        '
        Me.colSum_TaxableValues.Caption = "Total Taxable"
        Me.colSum_TaxableValues.FieldName = "Sum_Taxable Values"
        Me.colSum_TaxableValues.Name = "colSum_TaxableValues"
        Me.colSum_TaxableValues.Visible = True
        Me.colSum_TaxableValues.VisibleIndex = 6
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Total Amount"
        Me.GridColumn5.FieldName = "Sum_Total Amt."
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 8
        '
        'colSum_TotalTax
        '
        Me.colSum_TotalTax.Caption = "Total Tax"
        Me.colSum_TotalTax.FieldName = "Sum_Total Tax"
        Me.colSum_TotalTax.Name = "colSum_TotalTax"
        Me.colSum_TotalTax.Visible = True
        Me.colSum_TotalTax.VisibleIndex = 7
        '
        'colInvoiceID
        '
        Me.colInvoiceID.FieldName = "Invoice ID"
        Me.colInvoiceID.Name = "colInvoiceID"
        Me.colInvoiceID.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "Invoice ID", "{0}")})
        Me.colInvoiceID.Visible = True
        Me.colInvoiceID.VisibleIndex = 0
        '
        'GridControl2
        '
        Me.GridControl2.DataMember = "Sale Invoice"
        Me.GridControl2.DataSource = Me.SqlDataSource2
        Me.GridControl2.Location = New System.Drawing.Point(783, 150)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(159, 108)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionName = "JalteNix.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        CustomSqlQuery1.Name = "Sale Invoice"
        QueryParameter4.Name = "year"
        QueryParameter4.Type = GetType(Integer)
        QueryParameter4.ValueInfo = "2017"
        QueryParameter5.Name = "month"
        QueryParameter5.Type = GetType(String)
        QueryParameter5.ValueInfo = "November"
        QueryParameter6.Name = "ccode"
        QueryParameter6.Type = GetType(Integer)
        QueryParameter6.ValueInfo = "1036"
        CustomSqlQuery1.Parameters.Add(QueryParameter4)
        CustomSqlQuery1.Parameters.Add(QueryParameter5)
        CustomSqlQuery1.Parameters.Add(QueryParameter6)
        CustomSqlQuery1.Sql = resources.GetString("CustomSqlQuery1.Sql")
        Me.SqlDataSource2.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1})
        Me.SqlDataSource2.ResultSchemaSerializable = resources.GetString("SqlDataSource2.ResultSchemaSerializable")
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCount_id1, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.colSum_TaxableValues1, Me.GridColumn10, Me.colSum_TotalTax1, Me.colRole, Me.colInvoiceID1})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView2.OptionsView.ShowFooter = True
        '
        'colCount_id1
        '
        Me.colCount_id1.FieldName = "Count_id"
        Me.colCount_id1.Name = "colCount_id1"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Total CGST"
        Me.GridColumn6.FieldName = "Sum_CGST Amt."
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Total SGST"
        Me.GridColumn7.FieldName = "Sum_SGST Amt."
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 2
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Total IGST"
        Me.GridColumn8.FieldName = "Sum_IGST Amt."
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 3
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Total CESS"
        Me.GridColumn9.FieldName = "Sum_CESS Amt."
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 4
        '
        'colSum_TaxableValues1
        '
        Me.colSum_TaxableValues1.Caption = "Total Taxable"
        Me.colSum_TaxableValues1.FieldName = "Sum_Taxable Values"
        Me.colSum_TaxableValues1.Name = "colSum_TaxableValues1"
        Me.colSum_TaxableValues1.Visible = True
        Me.colSum_TaxableValues1.VisibleIndex = 5
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Total Amount"
        Me.GridColumn10.FieldName = "Sum_Total Amt."
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 7
        '
        'colSum_TotalTax1
        '
        Me.colSum_TotalTax1.Caption = "Total Tax"
        Me.colSum_TotalTax1.FieldName = "Sum_Total Tax"
        Me.colSum_TotalTax1.Name = "colSum_TotalTax1"
        Me.colSum_TotalTax1.Visible = True
        Me.colSum_TotalTax1.VisibleIndex = 6
        '
        'colRole
        '
        Me.colRole.FieldName = "Role"
        Me.colRole.Name = "colRole"
        Me.colRole.Visible = True
        Me.colRole.VisibleIndex = 8
        '
        'colInvoiceID1
        '
        Me.colInvoiceID1.FieldName = "Invoice ID"
        Me.colInvoiceID1.Name = "colInvoiceID1"
        Me.colInvoiceID1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "Invoice ID", "{0}")})
        Me.colInvoiceID1.Visible = True
        Me.colInvoiceID1.VisibleIndex = 0
        '
        'GridControl3
        '
        Me.GridControl3.DataMember = "Sale Invoice"
        Me.GridControl3.DataSource = Me.SqlDataSource3
        Me.GridControl3.Location = New System.Drawing.Point(783, 264)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(159, 119)
        Me.GridControl3.TabIndex = 0
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'SqlDataSource3
        '
        Me.SqlDataSource3.ConnectionName = "JalteNix.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource3.Name = "SqlDataSource3"
        CustomSqlQuery2.Name = "Sale Invoice"
        QueryParameter7.Name = "year"
        QueryParameter7.Type = GetType(Integer)
        QueryParameter7.ValueInfo = "2017"
        QueryParameter8.Name = "month"
        QueryParameter8.Type = GetType(String)
        QueryParameter8.ValueInfo = "November"
        QueryParameter9.Name = "ccode"
        QueryParameter9.Type = GetType(Integer)
        QueryParameter9.ValueInfo = "1036"
        CustomSqlQuery2.Parameters.Add(QueryParameter7)
        CustomSqlQuery2.Parameters.Add(QueryParameter8)
        CustomSqlQuery2.Parameters.Add(QueryParameter9)
        CustomSqlQuery2.Sql = resources.GetString("CustomSqlQuery2.Sql")
        Me.SqlDataSource3.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery2})
        Me.SqlDataSource3.ResultSchemaSerializable = resources.GetString("SqlDataSource3.ResultSchemaSerializable")
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCount_id2, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.colSum_TaxableValues2, Me.GridColumn15, Me.colSum_TotalTax2, Me.colRole1, Me.colInvoiceID2})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView3.OptionsView.ShowFooter = True
        '
        'colCount_id2
        '
        Me.colCount_id2.FieldName = "Count_id"
        Me.colCount_id2.Name = "colCount_id2"
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Total CGST"
        Me.GridColumn11.FieldName = "Sum_CGST Amt."
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Total SGST"
        Me.GridColumn12.FieldName = "Sum_SGST Amt."
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 2
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Total IGST"
        Me.GridColumn13.FieldName = "Sum_IGST Amt."
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 3
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Total CESS"
        Me.GridColumn14.FieldName = "Sum_CESS Amt."
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 4
        '
        'colSum_TaxableValues2
        '
        Me.colSum_TaxableValues2.Caption = "Total Taxable"
        Me.colSum_TaxableValues2.FieldName = "Sum_Taxable Values"
        Me.colSum_TaxableValues2.Name = "colSum_TaxableValues2"
        Me.colSum_TaxableValues2.Visible = True
        Me.colSum_TaxableValues2.VisibleIndex = 5
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Total Amount"
        Me.GridColumn15.FieldName = "Sum_Total Amt."
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 7
        '
        'colSum_TotalTax2
        '
        Me.colSum_TotalTax2.Caption = "Total Tax"
        Me.colSum_TotalTax2.FieldName = "Sum_Total Tax"
        Me.colSum_TotalTax2.Name = "colSum_TotalTax2"
        Me.colSum_TotalTax2.Visible = True
        Me.colSum_TotalTax2.VisibleIndex = 6
        '
        'colRole1
        '
        Me.colRole1.FieldName = "Role"
        Me.colRole1.Name = "colRole1"
        Me.colRole1.Visible = True
        Me.colRole1.VisibleIndex = 8
        '
        'colInvoiceID2
        '
        Me.colInvoiceID2.FieldName = "Invoice ID"
        Me.colInvoiceID2.Name = "colInvoiceID2"
        Me.colInvoiceID2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "Invoice ID", "{0}")})
        Me.colInvoiceID2.Visible = True
        Me.colInvoiceID2.VisibleIndex = 0
        '
        'GridControl4
        '
        Me.GridControl4.DataMember = "Sale Invoice"
        Me.GridControl4.DataSource = Me.SqlDataSource4
        Me.GridControl4.Location = New System.Drawing.Point(625, 264)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(152, 117)
        Me.GridControl4.TabIndex = 0
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'SqlDataSource4
        '
        Me.SqlDataSource4.ConnectionName = "JalteNix.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource4.Name = "SqlDataSource4"
        CustomSqlQuery3.Name = "Sale Invoice"
        QueryParameter10.Name = "year"
        QueryParameter10.Type = GetType(Integer)
        QueryParameter10.ValueInfo = "2017"
        QueryParameter11.Name = "month"
        QueryParameter11.Type = GetType(String)
        QueryParameter11.ValueInfo = "November"
        QueryParameter12.Name = "ccode"
        QueryParameter12.Type = GetType(Integer)
        QueryParameter12.ValueInfo = "1036"
        CustomSqlQuery3.Parameters.Add(QueryParameter10)
        CustomSqlQuery3.Parameters.Add(QueryParameter11)
        CustomSqlQuery3.Parameters.Add(QueryParameter12)
        CustomSqlQuery3.Sql = resources.GetString("CustomSqlQuery3.Sql")
        Me.SqlDataSource4.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery3})
        Me.SqlDataSource4.ResultSchemaSerializable = resources.GetString("SqlDataSource4.ResultSchemaSerializable")
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.colSum_TaxableValues3, Me.GridColumn20, Me.colSum_TotalTax3, Me.GridColumn21})
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView4.OptionsView.ShowFooter = True
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Total CGST"
        Me.GridColumn16.FieldName = "Sum_CGST Amt."
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 1
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Total SGST"
        Me.GridColumn17.FieldName = "Sum_SGST Amt."
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 2
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Total IGST"
        Me.GridColumn18.FieldName = "Sum_IGST Amt."
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 3
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Total CESS"
        Me.GridColumn19.FieldName = "Sum_CESS Amt."
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 4
        '
        'colSum_TaxableValues3
        '
        Me.colSum_TaxableValues3.Caption = "Total Taxable"
        Me.colSum_TaxableValues3.FieldName = "Sum_Taxable Values"
        Me.colSum_TaxableValues3.Name = "colSum_TaxableValues3"
        Me.colSum_TaxableValues3.Visible = True
        Me.colSum_TaxableValues3.VisibleIndex = 5
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Total Amount"
        Me.GridColumn20.FieldName = "Sum_Total Amt."
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 7
        '
        'colSum_TotalTax3
        '
        Me.colSum_TotalTax3.Caption = "Total Tax"
        Me.colSum_TotalTax3.FieldName = "Sum_Total Tax"
        Me.colSum_TotalTax3.Name = "colSum_TotalTax3"
        Me.colSum_TotalTax3.Visible = True
        Me.colSum_TotalTax3.VisibleIndex = 6
        '
        'GridColumn21
        '
        Me.GridColumn21.FieldName = "HSN/SAC"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "HSN/SAC", "{0}")})
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 0
        '
        'frmGSTR_1_Summary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(597, 285)
        Me.Controls.Add(Me.GridControl4)
        Me.Controls.Add(Me.GridControl3)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.TabPane1)
        Me.Controls.Add(Me.PanelControl1)
        Me.KeyPreview = True
        Me.Name = "frmGSTR_1_Summary"
        Me.Text = "GSTR_1_Summary"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.TabNavigationPage5.ResumeLayout(False)
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents TabNavigationPage1 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents TabNavigationPage2 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents SqlDataSource2 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCount_id1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSum_TaxableValues1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSum_TotalTax1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRole As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TabNavigationPage3 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents SqlDataSource3 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCount_id2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSum_TaxableValues2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSum_TotalTax2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRole1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TabNavigationPage4 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents TabNavigationPage5 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents SqlDataSource4 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSum_TaxableValues3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSum_TotalTax3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colInvoiceID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvoiceID2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colGSTTin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCount_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSum_TaxableValues As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSum_TotalTax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvoiceID As DevExpress.XtraGrid.Columns.GridColumn
End Class
