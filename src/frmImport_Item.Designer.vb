<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImport_Item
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmImport_Item))
        Dim FieldInfo1 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo2 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo3 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo4 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo5 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo6 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo7 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo8 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo9 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo10 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo11 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo12 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo13 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo14 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo15 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo16 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo17 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo18 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim ExcelWorksheetSettings1 As DevExpress.DataAccess.Excel.ExcelWorksheetSettings = New DevExpress.DataAccess.Excel.ExcelWorksheetSettings()
        Dim ExcelSourceOptions1 As DevExpress.DataAccess.Excel.ExcelSourceOptions = New DevExpress.DataAccess.Excel.ExcelSourceOptions(ExcelWorksheetSettings1)
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim QueryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColPurchasePrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ExcelDataSource1 = New DevExpress.DataAccess.Excel.ExcelDataSource()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.itemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFail = New DevExpress.XtraEditors.LabelControl()
        Me.lblSuccess = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBrower = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDownload = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnVerify = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColItemName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColHSNSAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColHSNSACDetail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColIGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColSGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCESS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColSKUBarcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColSellingPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColMeasure = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColAskWeight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.TblInventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblInventoryTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.tblInventoryTableAdapter()
        Me.DrateNex_OfficeDataSet = New JalteNix.DrateNex_OfficeDataSet()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.itemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TblInventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Purchase Price"
        Me.GridColumn13.DisplayFormat.FormatString = "{0:N2}"
        Me.GridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.FieldName = "Purchase Price"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.OptionsColumn.AllowFocus = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 12
        Me.GridColumn13.Width = 55
        '
        'ColPurchasePrice
        '
        Me.ColPurchasePrice.Caption = "Purchase Price"
        Me.ColPurchasePrice.DisplayFormat.FormatString = "{0:N2}"
        Me.ColPurchasePrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColPurchasePrice.FieldName = "Purchase Price"
        Me.ColPurchasePrice.Name = "ColPurchasePrice"
        Me.ColPurchasePrice.OptionsColumn.AllowEdit = False
        Me.ColPurchasePrice.OptionsColumn.AllowFocus = False
        Me.ColPurchasePrice.Visible = True
        Me.ColPurchasePrice.VisibleIndex = 12
        Me.ColPurchasePrice.Width = 55
        '
        'ExcelDataSource1
        '
        Me.ExcelDataSource1.FileName = "C:\Users\Demo User\Downloads\sample items.xlsx"
        Me.ExcelDataSource1.Name = "ExcelDataSource1"
        Me.ExcelDataSource1.ResultSchemaSerializable = resources.GetString("ExcelDataSource1.ResultSchemaSerializable")
        FieldInfo1.Name = "Item Name"
        FieldInfo1.Type = GetType(String)
        FieldInfo2.Name = "Type"
        FieldInfo2.Type = GetType(String)
        FieldInfo3.Name = "Description"
        FieldInfo3.Type = GetType(String)
        FieldInfo4.Name = "HSN/SAC"
        FieldInfo4.Type = GetType(String)
        FieldInfo5.Name = "HSN/SAC Detail"
        FieldInfo5.Type = GetType(String)
        FieldInfo6.Name = "IGST"
        FieldInfo6.Type = GetType(String)
        FieldInfo7.Name = "SGST"
        FieldInfo7.Type = GetType(String)
        FieldInfo8.Name = "CGST"
        FieldInfo8.Type = GetType(String)
        FieldInfo9.Name = "CESS"
        FieldInfo9.Type = GetType(String)
        FieldInfo10.Name = "SKU/Barcode"
        FieldInfo10.Type = GetType(String)
        FieldInfo11.Name = "Cost"
        FieldInfo11.Type = GetType(String)
        FieldInfo12.Name = "Selling Price"
        FieldInfo12.Type = GetType(String)
        FieldInfo13.Name = "Purchase Price"
        FieldInfo13.Type = GetType(String)
        FieldInfo14.Name = "Measure"
        FieldInfo14.Type = GetType(String)
        FieldInfo15.Name = "Discount"
        FieldInfo15.Type = GetType(String)
        FieldInfo16.Name = "Group"
        FieldInfo16.Type = GetType(String)
        FieldInfo17.Name = "Status"
        FieldInfo17.Type = GetType(String)
        FieldInfo18.Name = "AskWeight"
        FieldInfo18.Type = GetType(String)
        Me.ExcelDataSource1.Schema.AddRange(New DevExpress.DataAccess.Excel.FieldInfo() {FieldInfo1, FieldInfo2, FieldInfo3, FieldInfo4, FieldInfo5, FieldInfo6, FieldInfo7, FieldInfo8, FieldInfo9, FieldInfo10, FieldInfo11, FieldInfo12, FieldInfo13, FieldInfo14, FieldInfo15, FieldInfo16, FieldInfo17, FieldInfo18})
        ExcelWorksheetSettings1.CellRange = Nothing
        ExcelWorksheetSettings1.WorksheetName = "Sheet1"
        ExcelSourceOptions1.ImportSettings = ExcelWorksheetSettings1
        Me.ExcelDataSource1.SourceOptions = ExcelSourceOptions1
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GridControl2)
        Me.PanelControl2.Controls.Add(Me.SimpleButton1)
        Me.PanelControl2.Controls.Add(Me.lblFail)
        Me.PanelControl2.Controls.Add(Me.lblSuccess)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.btnBrower)
        Me.PanelControl2.Controls.Add(Me.btnDownload)
        Me.PanelControl2.Controls.Add(Me.btnSave)
        Me.PanelControl2.Controls.Add(Me.BtnVerify)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.TextBox1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1276, 77)
        Me.PanelControl2.TabIndex = 1
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.itemBindingSource
        Me.GridControl2.Location = New System.Drawing.Point(110, 294)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(575, 329)
        Me.GridControl2.TabIndex = 12
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Visible = False
        '
        'itemBindingSource
        '
        Me.itemBindingSource.DataMember = "Item"
        Me.itemBindingSource.DataSource = Me.SqlDataSource1
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "JalteNix.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        QueryParameter2.Name = "Parameter1"
        QueryParameter2.Type = GetType(Integer)
        QueryParameter2.ValueInfo = "1026"
        CustomSqlQuery1.Parameters.Add(QueryParameter2)
        CustomSqlQuery1.Name = "Item"
        CustomSqlQuery1.Sql = resources.GetString("CustomSqlQuery1.Sql")
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'GridView2
        '
        Me.GridView2.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.GroupRow.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18})
        FormatConditionRuleExpression1.Expression = "Iif([Purchase Price] = null, 0, [Purchase Price])"
        GridFormatRule1.Column = Me.GridColumn13
        GridFormatRule1.Name = "Format0"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        Me.GridView2.FormatRules.Add(GridFormatRule1)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.Inplace
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView2.OptionsSelection.MultiSelect = True
        Me.GridView2.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView2.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        Me.GridView2.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView2.RowHeight = 40
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Item Name"
        Me.GridColumn1.FieldName = "Item Name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 56
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Type"
        Me.GridColumn2.FieldName = "Type"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn2.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn2.OptionsFilter.AllowFilter = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 56
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Description"
        Me.GridColumn3.FieldName = "Description"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 56
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "HSN/SAC"
        Me.GridColumn4.FieldName = "HSN/SAC"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 56
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "HSN/SAC Detail"
        Me.GridColumn5.FieldName = "HSN/SAC Detail"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 57
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "IGST"
        Me.GridColumn6.DisplayFormat.FormatString = "{0:N2}"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "IGST"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowFocus = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn6.Width = 55
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "SGST"
        Me.GridColumn7.DisplayFormat.FormatString = "{0:N2}"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "SGST"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.AllowFocus = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn7.Width = 55
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "CGST"
        Me.GridColumn8.DisplayFormat.FormatString = "{0:N2}"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "CGST"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.AllowFocus = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        Me.GridColumn8.Width = 55
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "CESS"
        Me.GridColumn9.DisplayFormat.FormatString = "{0:N2}"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn9.FieldName = "CESS"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.AllowFocus = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        Me.GridColumn9.Width = 55
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "SKU/Barcode"
        Me.GridColumn10.FieldName = "SKU/Barcode"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.AllowFocus = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        Me.GridColumn10.Width = 55
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Cost"
        Me.GridColumn11.DisplayFormat.FormatString = "{0:N2}"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.FieldName = "Cost"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.OptionsColumn.AllowFocus = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 10
        Me.GridColumn11.Width = 55
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Selling Price"
        Me.GridColumn12.DisplayFormat.FormatString = "{0:N2}"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn12.FieldName = "Selling Price"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.OptionsColumn.AllowFocus = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 11
        Me.GridColumn12.Width = 55
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Measure"
        Me.GridColumn14.FieldName = "Measure"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.OptionsColumn.AllowFocus = False
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 13
        Me.GridColumn14.Width = 55
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Discount"
        Me.GridColumn15.DisplayFormat.FormatString = "{0:N2}"
        Me.GridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn15.FieldName = "Discount"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.OptionsColumn.AllowFocus = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 14
        Me.GridColumn15.Width = 55
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Group"
        Me.GridColumn16.FieldName = "Group"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.OptionsColumn.AllowFocus = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 15
        Me.GridColumn16.Width = 55
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Status"
        Me.GridColumn17.FieldName = "Status"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.OptionsColumn.AllowFocus = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 16
        Me.GridColumn17.Width = 55
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "AskWeight"
        Me.GridColumn18.FieldName = "AskWeight"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.OptionsColumn.AllowFocus = False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 17
        Me.GridColumn18.Width = 79
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.computing_cloud__1_
        Me.SimpleButton1.Location = New System.Drawing.Point(562, 10)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(183, 28)
        Me.SimpleButton1.TabIndex = 11
        Me.SimpleButton1.Text = "Download With Item"
        '
        'lblFail
        '
        Me.lblFail.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFail.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblFail.Appearance.Options.UseFont = True
        Me.lblFail.Appearance.Options.UseForeColor = True
        Me.lblFail.Location = New System.Drawing.Point(861, 35)
        Me.lblFail.Name = "lblFail"
        Me.lblFail.Size = New System.Drawing.Size(0, 16)
        Me.lblFail.TabIndex = 10
        '
        'lblSuccess
        '
        Me.lblSuccess.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSuccess.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblSuccess.Appearance.Options.UseFont = True
        Me.lblSuccess.Appearance.Options.UseForeColor = True
        Me.lblSuccess.Location = New System.Drawing.Point(861, 16)
        Me.lblSuccess.Name = "lblSuccess"
        Me.lblSuccess.Size = New System.Drawing.Size(0, 16)
        Me.lblSuccess.TabIndex = 9
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(788, 35)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(20, 16)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "Fail"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(788, 16)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "Success"
        '
        'btnBrower
        '
        Me.btnBrower.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrower.Appearance.Options.UseFont = True
        Me.btnBrower.Image = My.Resources.Resources.OutlookGlobe
        Me.btnBrower.Location = New System.Drawing.Point(354, 10)
        Me.btnBrower.Name = "btnBrower"
        Me.btnBrower.Size = New System.Drawing.Size(85, 28)
        Me.btnBrower.TabIndex = 6
        Me.btnBrower.Text = "Brower"
        '
        'btnDownload
        '
        Me.btnDownload.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDownload.Appearance.Options.UseFont = True
        Me.btnDownload.Image = My.Resources.Resources.computing_cloud__1_
        Me.btnDownload.Location = New System.Drawing.Point(445, 10)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(111, 28)
        Me.btnDownload.TabIndex = 5
        Me.btnDownload.Text = "Download"
        '
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Enabled = False
        Me.btnSave.Image = My.Resources.Resources.save__1_
        Me.btnSave.Location = New System.Drawing.Point(165, 42)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 28)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save"
        '
        'BtnVerify
        '
        Me.BtnVerify.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVerify.Appearance.Options.UseFont = True
        Me.BtnVerify.Image = My.Resources.Resources.check__1_
        Me.BtnVerify.Location = New System.Drawing.Point(76, 42)
        Me.BtnVerify.Name = "BtnVerify"
        Me.BtnVerify.Size = New System.Drawing.Size(85, 28)
        Me.BtnVerify.TabIndex = 3
        Me.BtnVerify.Text = "Varify"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(11, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(60, 14)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Select File"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.Location = New System.Drawing.Point(77, 14)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(271, 22)
        Me.TextBox1.TabIndex = 0
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(2, 79)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1276, 625)
        Me.PanelControl3.TabIndex = 2
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ExcelDataSource1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1272, 621)
        Me.GridControl1.TabIndex = 0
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColItemName, Me.ColType, Me.ColDescription, Me.ColHSNSAC, Me.ColHSNSACDetail, Me.ColIGST, Me.ColSGST, Me.ColCGST, Me.ColCESS, Me.ColSKUBarcode, Me.ColCost, Me.ColSellingPrice, Me.ColPurchasePrice, Me.ColMeasure, Me.ColDiscount, Me.ColGroup, Me.ColStatus, Me.ColAskWeight})
        FormatConditionRuleExpression2.Expression = "Iif([Purchase Price] = null, 0, [Purchase Price])"
        GridFormatRule2.Column = Me.ColPurchasePrice
        GridFormatRule2.Name = "Format0"
        GridFormatRule2.Rule = FormatConditionRuleExpression2
        Me.GridView1.FormatRules.Add(GridFormatRule2)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.Inplace
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.RowHeight = 40
        '
        'ColItemName
        '
        Me.ColItemName.Caption = "Item Name"
        Me.ColItemName.FieldName = "Item Name"
        Me.ColItemName.Name = "ColItemName"
        Me.ColItemName.OptionsColumn.AllowEdit = False
        Me.ColItemName.OptionsColumn.AllowFocus = False
        Me.ColItemName.Visible = True
        Me.ColItemName.VisibleIndex = 0
        Me.ColItemName.Width = 56
        '
        'ColType
        '
        Me.ColType.Caption = "Type"
        Me.ColType.FieldName = "Type"
        Me.ColType.Name = "ColType"
        Me.ColType.OptionsColumn.AllowEdit = False
        Me.ColType.OptionsColumn.AllowFocus = False
        Me.ColType.Visible = True
        Me.ColType.VisibleIndex = 1
        Me.ColType.Width = 56
        '
        'ColDescription
        '
        Me.ColDescription.Caption = "Description"
        Me.ColDescription.FieldName = "Description"
        Me.ColDescription.Name = "ColDescription"
        Me.ColDescription.OptionsColumn.AllowEdit = False
        Me.ColDescription.OptionsColumn.AllowFocus = False
        Me.ColDescription.Visible = True
        Me.ColDescription.VisibleIndex = 2
        Me.ColDescription.Width = 56
        '
        'ColHSNSAC
        '
        Me.ColHSNSAC.Caption = "HSN/SAC"
        Me.ColHSNSAC.FieldName = "HSN/SAC"
        Me.ColHSNSAC.Name = "ColHSNSAC"
        Me.ColHSNSAC.OptionsColumn.AllowEdit = False
        Me.ColHSNSAC.OptionsColumn.AllowFocus = False
        Me.ColHSNSAC.Visible = True
        Me.ColHSNSAC.VisibleIndex = 3
        Me.ColHSNSAC.Width = 56
        '
        'ColHSNSACDetail
        '
        Me.ColHSNSACDetail.Caption = "HSN/SAC Detail"
        Me.ColHSNSACDetail.FieldName = "HSN/SAC Detail"
        Me.ColHSNSACDetail.Name = "ColHSNSACDetail"
        Me.ColHSNSACDetail.OptionsColumn.AllowEdit = False
        Me.ColHSNSACDetail.OptionsColumn.AllowFocus = False
        Me.ColHSNSACDetail.Visible = True
        Me.ColHSNSACDetail.VisibleIndex = 4
        Me.ColHSNSACDetail.Width = 57
        '
        'ColIGST
        '
        Me.ColIGST.Caption = "IGST"
        Me.ColIGST.DisplayFormat.FormatString = "{0:N2}"
        Me.ColIGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColIGST.FieldName = "IGST"
        Me.ColIGST.Name = "ColIGST"
        Me.ColIGST.OptionsColumn.AllowEdit = False
        Me.ColIGST.OptionsColumn.AllowFocus = False
        Me.ColIGST.Visible = True
        Me.ColIGST.VisibleIndex = 5
        Me.ColIGST.Width = 55
        '
        'ColSGST
        '
        Me.ColSGST.Caption = "SGST"
        Me.ColSGST.DisplayFormat.FormatString = "{0:N2}"
        Me.ColSGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColSGST.FieldName = "SGST"
        Me.ColSGST.Name = "ColSGST"
        Me.ColSGST.OptionsColumn.AllowEdit = False
        Me.ColSGST.OptionsColumn.AllowFocus = False
        Me.ColSGST.Visible = True
        Me.ColSGST.VisibleIndex = 6
        Me.ColSGST.Width = 55
        '
        'ColCGST
        '
        Me.ColCGST.Caption = "CGST"
        Me.ColCGST.DisplayFormat.FormatString = "{0:N2}"
        Me.ColCGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColCGST.FieldName = "CGST"
        Me.ColCGST.Name = "ColCGST"
        Me.ColCGST.OptionsColumn.AllowEdit = False
        Me.ColCGST.OptionsColumn.AllowFocus = False
        Me.ColCGST.Visible = True
        Me.ColCGST.VisibleIndex = 7
        Me.ColCGST.Width = 55
        '
        'ColCESS
        '
        Me.ColCESS.Caption = "CESS"
        Me.ColCESS.DisplayFormat.FormatString = "{0:N2}"
        Me.ColCESS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColCESS.FieldName = "CESS"
        Me.ColCESS.Name = "ColCESS"
        Me.ColCESS.OptionsColumn.AllowEdit = False
        Me.ColCESS.OptionsColumn.AllowFocus = False
        Me.ColCESS.Visible = True
        Me.ColCESS.VisibleIndex = 8
        Me.ColCESS.Width = 55
        '
        'ColSKUBarcode
        '
        Me.ColSKUBarcode.Caption = "SKU/Barcode"
        Me.ColSKUBarcode.FieldName = "SKU/Barcode"
        Me.ColSKUBarcode.Name = "ColSKUBarcode"
        Me.ColSKUBarcode.OptionsColumn.AllowEdit = False
        Me.ColSKUBarcode.OptionsColumn.AllowFocus = False
        Me.ColSKUBarcode.Visible = True
        Me.ColSKUBarcode.VisibleIndex = 9
        Me.ColSKUBarcode.Width = 55
        '
        'ColCost
        '
        Me.ColCost.Caption = "Cost"
        Me.ColCost.DisplayFormat.FormatString = "{0:N2}"
        Me.ColCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColCost.FieldName = "Cost"
        Me.ColCost.Name = "ColCost"
        Me.ColCost.OptionsColumn.AllowEdit = False
        Me.ColCost.OptionsColumn.AllowFocus = False
        Me.ColCost.Visible = True
        Me.ColCost.VisibleIndex = 10
        Me.ColCost.Width = 55
        '
        'ColSellingPrice
        '
        Me.ColSellingPrice.Caption = "Selling Price"
        Me.ColSellingPrice.DisplayFormat.FormatString = "{0:N2}"
        Me.ColSellingPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColSellingPrice.FieldName = "Selling Price"
        Me.ColSellingPrice.Name = "ColSellingPrice"
        Me.ColSellingPrice.OptionsColumn.AllowEdit = False
        Me.ColSellingPrice.OptionsColumn.AllowFocus = False
        Me.ColSellingPrice.Visible = True
        Me.ColSellingPrice.VisibleIndex = 11
        Me.ColSellingPrice.Width = 55
        '
        'ColMeasure
        '
        Me.ColMeasure.Caption = "Measure"
        Me.ColMeasure.FieldName = "Measure"
        Me.ColMeasure.Name = "ColMeasure"
        Me.ColMeasure.OptionsColumn.AllowEdit = False
        Me.ColMeasure.OptionsColumn.AllowFocus = False
        Me.ColMeasure.Visible = True
        Me.ColMeasure.VisibleIndex = 13
        Me.ColMeasure.Width = 55
        '
        'ColDiscount
        '
        Me.ColDiscount.Caption = "Discount"
        Me.ColDiscount.DisplayFormat.FormatString = "{0:N2}"
        Me.ColDiscount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ColDiscount.FieldName = "Discount"
        Me.ColDiscount.Name = "ColDiscount"
        Me.ColDiscount.OptionsColumn.AllowEdit = False
        Me.ColDiscount.OptionsColumn.AllowFocus = False
        Me.ColDiscount.Visible = True
        Me.ColDiscount.VisibleIndex = 14
        Me.ColDiscount.Width = 55
        '
        'ColGroup
        '
        Me.ColGroup.Caption = "Group"
        Me.ColGroup.FieldName = "Group"
        Me.ColGroup.Name = "ColGroup"
        Me.ColGroup.OptionsColumn.AllowEdit = False
        Me.ColGroup.OptionsColumn.AllowFocus = False
        Me.ColGroup.Visible = True
        Me.ColGroup.VisibleIndex = 15
        Me.ColGroup.Width = 55
        '
        'ColStatus
        '
        Me.ColStatus.Caption = "Status"
        Me.ColStatus.FieldName = "Status"
        Me.ColStatus.Name = "ColStatus"
        Me.ColStatus.OptionsColumn.AllowEdit = False
        Me.ColStatus.OptionsColumn.AllowFocus = False
        Me.ColStatus.Visible = True
        Me.ColStatus.VisibleIndex = 16
        Me.ColStatus.Width = 55
        '
        'ColAskWeight
        '
        Me.ColAskWeight.Caption = "AskWeight"
        Me.ColAskWeight.FieldName = "AskWeight"
        Me.ColAskWeight.Name = "ColAskWeight"
        Me.ColAskWeight.OptionsColumn.AllowEdit = False
        Me.ColAskWeight.OptionsColumn.AllowFocus = False
        Me.ColAskWeight.Visible = True
        Me.ColAskWeight.VisibleIndex = 17
        Me.ColAskWeight.Width = 79
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1280, 706)
        Me.PanelControl1.TabIndex = 0
        '
        'TblInventoryBindingSource
        '
        Me.TblInventoryBindingSource.DataMember = "tblInventory"
        '
        'TblInventoryTableAdapter
        '
        Me.TblInventoryTableAdapter.ClearBeforeFill = True
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FrmImport_Item
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1280, 706)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmImport_Item"
        Me.Text = " Import Item"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.itemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TblInventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ExcelDataSource1 As DevExpress.DataAccess.Excel.ExcelDataSource
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnBrower As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDownload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnVerify As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColItemName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColHSNSAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColHSNSACDetail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColIGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColSGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColCGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColCESS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColSKUBarcode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColSellingPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColPurchasePrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColMeasure As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColDiscount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColAskWeight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblFail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSuccess As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TblInventoryBindingSource As BindingSource
    Friend WithEvents TblInventoryTableAdapter As DrateNex_OfficeDataSetTableAdapters.tblInventoryTableAdapter
    Friend WithEvents DrateNex_OfficeDataSet As DrateNex_OfficeDataSet
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents itemBindingSource As BindingSource
End Class
