<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DailyCashCounterReport_Manage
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
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim CustomSqlQuery2 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim QueryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter3 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter4 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter5 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DailyCashCounterReport_Manage))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.CmbCounter = New DevExpress.XtraEditors.LookUpEdit()
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataSource2 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBilling_Counter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSale = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsift_No = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOpnQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOpening_Amount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCashSale = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCashPurchase = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCashExpense = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWithDraw = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeposit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAdjust_CR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAdjust_DR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClsQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.CmbCounter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.CmbCounter)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.DateEdit2)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.DateEdit1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(847, 53)
        Me.PanelControl1.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(348, 21)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(50, 14)
        Me.LabelControl3.TabIndex = 17
        Me.LabelControl3.Text = "Counter"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Image = My.Resources.Resources.magnifier
        Me.SimpleButton2.Location = New System.Drawing.Point(663, 13)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(83, 30)
        Me.SimpleButton2.TabIndex = 8
        Me.SimpleButton2.Text = "Print"
        '
        'CmbCounter
        '
        Me.CmbCounter.Location = New System.Drawing.Point(406, 15)
        Me.CmbCounter.Name = "CmbCounter"
        Me.CmbCounter.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbCounter.Properties.Appearance.Options.UseFont = True
        Me.CmbCounter.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbCounter.Properties.AppearanceDisabled.Options.UseFont = True
        Me.CmbCounter.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbCounter.Properties.AppearanceDropDown.Options.UseFont = True
        Me.CmbCounter.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbCounter.Properties.AppearanceFocused.Options.UseFont = True
        Me.CmbCounter.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbCounter.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.CmbCounter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbCounter.Properties.DataSource = Me.BindingSource2
        Me.CmbCounter.Properties.DisplayMember = "Billing_Counter"
        Me.CmbCounter.Properties.NullText = ""
        Me.CmbCounter.Properties.PopupSizeable = False
        Me.CmbCounter.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCounter.Properties.ValueMember = "Billing_Counter"
        Me.CmbCounter.Size = New System.Drawing.Size(162, 24)
        Me.CmbCounter.TabIndex = 16
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "Query"
        Me.BindingSource2.DataSource = Me.SqlDataSource2
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionName = "JalteNix.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        CustomSqlQuery1.Name = "Query"
        QueryParameter1.Name = "Parameter1"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "0"
        CustomSqlQuery1.Parameters.Add(QueryParameter1)
        CustomSqlQuery1.Sql = "select  DISTINCT  Billing_Counter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " from Staff_Maste" & _
            "r where [Company_Code] = @Parameter1"
        Me.SqlDataSource2.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1})
        Me.SqlDataSource2.ResultSchemaSerializable = "PERhdGFTZXQgTmFtZT0iU3FsRGF0YVNvdXJjZTIiPjxWaWV3IE5hbWU9IlF1ZXJ5Ij48RmllbGQgTmFtZT0iQmlsbGluZ19Db3VudGVyIiBUeXBlPSJTdHJpbmciIC8+PC9WaWV3PjwvRGF0YVNldD4="
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(176, 21)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(48, 14)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "To Date"
        '
        'DateEdit2
        '
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(233, 17)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.DateEdit2.Properties.Appearance.Options.UseFont = True
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Size = New System.Drawing.Size(110, 22)
        Me.DateEdit2.TabIndex = 6
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.magnifier
        Me.SimpleButton1.Location = New System.Drawing.Point(574, 13)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(83, 30)
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "Search"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(18, 21)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(30, 14)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "From"
        '
        'DateEdit1
        '
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(57, 17)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Size = New System.Drawing.Size(110, 22)
        Me.DateEdit1.TabIndex = 2
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 53)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(847, 503)
        Me.PanelControl2.TabIndex = 1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.BindingSource1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(843, 499)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "DateWiseStaffReport"
        Me.BindingSource1.DataSource = Me.SqlDataSource1
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "JalteNix.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        CustomSqlQuery2.Name = "DateWiseStaffReport"
        QueryParameter2.Name = "Parameter1"
        QueryParameter2.Type = GetType(Integer)
        QueryParameter2.ValueInfo = "0"
        QueryParameter3.Name = "Parameter2"
        QueryParameter3.Type = GetType(Date)
        QueryParameter3.ValueInfo = "1753-01-01"
        QueryParameter4.Name = "Parameter3"
        QueryParameter4.Type = GetType(Date)
        QueryParameter4.ValueInfo = "1753-01-01"
        QueryParameter5.Name = "Parameter4"
        QueryParameter5.Type = GetType(String)
        QueryParameter5.ValueInfo = "0"
        CustomSqlQuery2.Parameters.Add(QueryParameter2)
        CustomSqlQuery2.Parameters.Add(QueryParameter3)
        CustomSqlQuery2.Parameters.Add(QueryParameter4)
        CustomSqlQuery2.Parameters.Add(QueryParameter5)
        CustomSqlQuery2.Sql = resources.GetString("CustomSqlQuery2.Sql")
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery2})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.Appearance.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDate, Me.colBilling_Counter, Me.colUserName, Me.colSale, Me.colsift_No, Me.colOpnQty, Me.colOpening_Amount, Me.colCashSale, Me.colCashPurchase, Me.colCashExpense, Me.colWithDraw, Me.colDeposit, Me.colAdjust_CR, Me.colAdjust_DR, Me.colClsQty})
        GridFormatRule1.Column = Me.colClsQty
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleExpression1.Expression = "[ClsQty] > 0"
        FormatConditionRuleExpression1.PredefinedName = "Green Bold Text"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        GridFormatRule2.Column = Me.colClsQty
        GridFormatRule2.Name = "Format1"
        FormatConditionRuleExpression2.Expression = "[ClsQty] < 0"
        FormatConditionRuleExpression2.PredefinedName = "Red Bold Text"
        GridFormatRule2.Rule = FormatConditionRuleExpression2
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.FormatRules.Add(GridFormatRule2)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.RtfPageFooter = resources.GetString("GridView1.OptionsPrint.RtfPageFooter")
        Me.GridView1.OptionsPrint.RtfReportHeader = resources.GetString("GridView1.OptionsPrint.RtfReportHeader")
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'colDate
        '
        Me.colDate.AppearanceCell.Options.UseTextOptions = True
        Me.colDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDate.FieldName = "Date"
        Me.colDate.Name = "colDate"
        Me.colDate.OptionsColumn.AllowEdit = False
        Me.colDate.OptionsColumn.AllowFocus = False
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 0
        '
        'colBilling_Counter
        '
        Me.colBilling_Counter.AppearanceCell.Options.UseTextOptions = True
        Me.colBilling_Counter.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBilling_Counter.AppearanceHeader.Options.UseTextOptions = True
        Me.colBilling_Counter.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBilling_Counter.Caption = "Billing Name"
        Me.colBilling_Counter.FieldName = "Billing_Counter"
        Me.colBilling_Counter.Name = "colBilling_Counter"
        Me.colBilling_Counter.OptionsColumn.AllowEdit = False
        Me.colBilling_Counter.OptionsColumn.AllowFocus = False
        Me.colBilling_Counter.Visible = True
        Me.colBilling_Counter.VisibleIndex = 1
        '
        'colUserName
        '
        Me.colUserName.AppearanceCell.Options.UseTextOptions = True
        Me.colUserName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUserName.AppearanceHeader.Options.UseTextOptions = True
        Me.colUserName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUserName.Caption = "User Name"
        Me.colUserName.FieldName = "UserName"
        Me.colUserName.Name = "colUserName"
        Me.colUserName.OptionsColumn.AllowEdit = False
        Me.colUserName.OptionsColumn.AllowFocus = False
        Me.colUserName.Visible = True
        Me.colUserName.VisibleIndex = 2
        '
        'colSale
        '
        Me.colSale.AppearanceCell.Options.UseTextOptions = True
        Me.colSale.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSale.AppearanceHeader.Options.UseTextOptions = True
        Me.colSale.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSale.FieldName = "Sale"
        Me.colSale.Name = "colSale"
        Me.colSale.OptionsColumn.AllowEdit = False
        Me.colSale.OptionsColumn.AllowFocus = False
        '
        'colsift_No
        '
        Me.colsift_No.AppearanceCell.Options.UseTextOptions = True
        Me.colsift_No.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsift_No.AppearanceHeader.Options.UseTextOptions = True
        Me.colsift_No.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsift_No.FieldName = "sift_No"
        Me.colsift_No.Name = "colsift_No"
        Me.colsift_No.OptionsColumn.AllowEdit = False
        Me.colsift_No.OptionsColumn.AllowFocus = False
        '
        'colOpnQty
        '
        Me.colOpnQty.AppearanceCell.Options.UseTextOptions = True
        Me.colOpnQty.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOpnQty.AppearanceHeader.Options.UseTextOptions = True
        Me.colOpnQty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOpnQty.FieldName = "OpnQty"
        Me.colOpnQty.Name = "colOpnQty"
        Me.colOpnQty.OptionsColumn.AllowEdit = False
        Me.colOpnQty.OptionsColumn.AllowFocus = False
        '
        'colOpening_Amount
        '
        Me.colOpening_Amount.AppearanceCell.Options.UseTextOptions = True
        Me.colOpening_Amount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOpening_Amount.AppearanceHeader.Options.UseTextOptions = True
        Me.colOpening_Amount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOpening_Amount.Caption = "Opening Amount"
        Me.colOpening_Amount.FieldName = "Opening_Amount"
        Me.colOpening_Amount.Name = "colOpening_Amount"
        Me.colOpening_Amount.OptionsColumn.AllowEdit = False
        Me.colOpening_Amount.OptionsColumn.AllowFocus = False
        Me.colOpening_Amount.Visible = True
        Me.colOpening_Amount.VisibleIndex = 3
        '
        'colCashSale
        '
        Me.colCashSale.AppearanceCell.Options.UseTextOptions = True
        Me.colCashSale.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCashSale.AppearanceHeader.Options.UseTextOptions = True
        Me.colCashSale.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCashSale.Caption = "Cash Sale"
        Me.colCashSale.FieldName = "CashSale"
        Me.colCashSale.Name = "colCashSale"
        Me.colCashSale.OptionsColumn.AllowEdit = False
        Me.colCashSale.OptionsColumn.AllowFocus = False
        Me.colCashSale.Visible = True
        Me.colCashSale.VisibleIndex = 4
        '
        'colCashPurchase
        '
        Me.colCashPurchase.AppearanceCell.Options.UseTextOptions = True
        Me.colCashPurchase.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCashPurchase.AppearanceHeader.Options.UseTextOptions = True
        Me.colCashPurchase.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCashPurchase.Caption = "Cash Purchase"
        Me.colCashPurchase.FieldName = "CashPurchase"
        Me.colCashPurchase.Name = "colCashPurchase"
        Me.colCashPurchase.OptionsColumn.AllowEdit = False
        Me.colCashPurchase.OptionsColumn.AllowFocus = False
        Me.colCashPurchase.Visible = True
        Me.colCashPurchase.VisibleIndex = 5
        '
        'colCashExpense
        '
        Me.colCashExpense.AppearanceCell.Options.UseTextOptions = True
        Me.colCashExpense.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCashExpense.AppearanceHeader.Options.UseTextOptions = True
        Me.colCashExpense.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCashExpense.Caption = "Cash Expense"
        Me.colCashExpense.FieldName = "CashExpense"
        Me.colCashExpense.Name = "colCashExpense"
        Me.colCashExpense.OptionsColumn.AllowEdit = False
        Me.colCashExpense.OptionsColumn.AllowFocus = False
        Me.colCashExpense.Visible = True
        Me.colCashExpense.VisibleIndex = 6
        '
        'colWithDraw
        '
        Me.colWithDraw.AppearanceCell.Options.UseTextOptions = True
        Me.colWithDraw.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWithDraw.AppearanceHeader.Options.UseTextOptions = True
        Me.colWithDraw.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWithDraw.Caption = "WithDraw"
        Me.colWithDraw.FieldName = "WithDraw"
        Me.colWithDraw.Name = "colWithDraw"
        Me.colWithDraw.OptionsColumn.AllowEdit = False
        Me.colWithDraw.OptionsColumn.AllowFocus = False
        Me.colWithDraw.Visible = True
        Me.colWithDraw.VisibleIndex = 7
        '
        'colDeposit
        '
        Me.colDeposit.AppearanceCell.Options.UseTextOptions = True
        Me.colDeposit.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDeposit.AppearanceHeader.Options.UseTextOptions = True
        Me.colDeposit.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDeposit.Caption = "Deposit"
        Me.colDeposit.FieldName = "Deposit"
        Me.colDeposit.Name = "colDeposit"
        Me.colDeposit.OptionsColumn.AllowEdit = False
        Me.colDeposit.OptionsColumn.AllowFocus = False
        Me.colDeposit.Visible = True
        Me.colDeposit.VisibleIndex = 8
        '
        'colAdjust_CR
        '
        Me.colAdjust_CR.AppearanceCell.Options.UseTextOptions = True
        Me.colAdjust_CR.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAdjust_CR.AppearanceHeader.Options.UseTextOptions = True
        Me.colAdjust_CR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAdjust_CR.Caption = "Adjust Cr "
        Me.colAdjust_CR.FieldName = "Adjust_CR"
        Me.colAdjust_CR.Name = "colAdjust_CR"
        Me.colAdjust_CR.OptionsColumn.AllowEdit = False
        Me.colAdjust_CR.OptionsColumn.AllowFocus = False
        Me.colAdjust_CR.Visible = True
        Me.colAdjust_CR.VisibleIndex = 9
        '
        'colAdjust_DR
        '
        Me.colAdjust_DR.AppearanceCell.Options.UseTextOptions = True
        Me.colAdjust_DR.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAdjust_DR.AppearanceHeader.Options.UseTextOptions = True
        Me.colAdjust_DR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAdjust_DR.Caption = "Adjust DR "
        Me.colAdjust_DR.FieldName = "Adjust_DR"
        Me.colAdjust_DR.Name = "colAdjust_DR"
        Me.colAdjust_DR.OptionsColumn.AllowEdit = False
        Me.colAdjust_DR.OptionsColumn.AllowFocus = False
        Me.colAdjust_DR.Visible = True
        Me.colAdjust_DR.VisibleIndex = 10
        '
        'colClsQty
        '
        Me.colClsQty.AppearanceCell.Options.UseTextOptions = True
        Me.colClsQty.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colClsQty.AppearanceHeader.Options.UseTextOptions = True
        Me.colClsQty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colClsQty.Caption = "Close Amount"
        Me.colClsQty.FieldName = "ClsQty"
        Me.colClsQty.Name = "colClsQty"
        Me.colClsQty.OptionsColumn.AllowEdit = False
        Me.colClsQty.OptionsColumn.AllowFocus = False
        Me.colClsQty.Visible = True
        Me.colClsQty.VisibleIndex = 11
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.InsertGalleryImage("sort.png", "devav/actions/reverssort_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("devav/actions/reverssort_32x32.png"), 0)
        Me.ImageCollection1.Images.SetKeyName(0, "sort.png")
        Me.ImageCollection1.InsertImage(My.Resources.Resources.GroupDiagramStylesClassic, "group.png", GetType(My.Resources.Resources), 1, "GroupDiagramStylesClassic")
        Me.ImageCollection1.Images.SetKeyName(1, "group.png")
        Me.ImageCollection1.Images.SetKeyName(2, "SortRemoveAllSorts.png")
        Me.ImageCollection1.Images.SetKeyName(3, "GroupItems.png")
        Me.ImageCollection1.Images.SetKeyName(4, "FilterClear.png")
        Me.ImageCollection1.Images.SetKeyName(5, "FilterNew.png")
        Me.ImageCollection1.Images.SetKeyName(6, "SortUp.png")
        Me.ImageCollection1.Images.SetKeyName(7, "GroupLevel.png")
        Me.ImageCollection1.Images.SetKeyName(8, "Time_16x16.png")
        Me.ImageCollection1.Images.SetKeyName(9, "SortDown.png")
        Me.ImageCollection1.Images.SetKeyName(10, "MailMergeMergeToFax.png")
        '
        'DailyCashCounterReport_Manage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "DailyCashCounterReport_Manage"
        Me.Size = New System.Drawing.Size(847, 556)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.CmbCounter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBilling_Counter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSale As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsift_No As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOpnQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOpening_Amount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCashSale As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCashPurchase As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCashExpense As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWithDraw As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeposit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAdjust_CR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAdjust_DR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClsQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbCounter As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents SqlDataSource2 As DevExpress.DataAccess.Sql.SqlDataSource

End Class
