<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Orderlist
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Orderlist))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table2 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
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
        Dim Table3 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table4 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table5 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join1 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo1 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Join2 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo2 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Join3 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo3 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Join4 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo4 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim SelectQuery2 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table6 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column18 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column19 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression19 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table7 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim QueryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join5 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo5 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Me.Colbillingtype = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.buttonImages = New System.Windows.Forms.ImageList(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Colorderstatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cust_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.customer_name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Colmobileno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Colorder_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Colclientorderno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Colcompanyorderno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Colsubtotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Coltaxtotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Colgrandtotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Coldevliverytype = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colscheduleddate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Colshippingaddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Collatlong = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Colcompany_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.onlinepayment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Colfield_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Colfield_agent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Colzipcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Colbillingstatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataSource2 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.ImageCollection2 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Colbillingtype
        '
        Me.Colbillingtype.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Colbillingtype.AppearanceCell.Options.UseFont = True
        Me.Colbillingtype.Caption = "billingtype"
        Me.Colbillingtype.FieldName = "billingtype"
        Me.Colbillingtype.Name = "Colbillingtype"
        Me.Colbillingtype.Visible = True
        Me.Colbillingtype.VisibleIndex = 0
        '
        'buttonImages
        '
        Me.buttonImages.ImageStream = CType(resources.GetObject("buttonImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.buttonImages.TransparentColor = System.Drawing.Color.Transparent
        Me.buttonImages.Images.SetKeyName(0, "glyph-backg-normal.png")
        Me.buttonImages.Images.SetKeyName(1, "glyph-backg-hover.png")
        Me.buttonImages.Images.SetKeyName(2, "glyph-backg-pressed.png")
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Colbillingtype, Me.Colorderstatus, Me.cust_id, Me.customer_name, Me.Colmobileno, Me.Colorder_id, Me.Colclientorderno, Me.Colcompanyorderno, Me.Colsubtotal, Me.Coltaxtotal, Me.Colgrandtotal, Me.GridColumn11, Me.Coldevliverytype, Me.colscheduleddate, Me.Colshippingaddress, Me.Collatlong, Me.ColRemark, Me.Colcompany_id, Me.onlinepayment, Me.Colfield_id, Me.Colfield_agent, Me.Colzipcode, Me.Colbillingstatus})
        GridFormatRule1.Column = Me.Colbillingtype
        GridFormatRule1.ColumnApplyTo = Me.Colbillingtype
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleExpression1.Expression = "[billingstatus] = 1"
        FormatConditionRuleExpression1.PredefinedName = "Green Bold Text"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        GridFormatRule2.Name = "Format1"
        GridFormatRule2.Rule = Nothing
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.FormatRules.Add(GridFormatRule2)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        '
        'Colorderstatus
        '
        Me.Colorderstatus.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Colorderstatus.AppearanceCell.ForeColor = System.Drawing.Color.Maroon
        Me.Colorderstatus.AppearanceCell.Options.UseFont = True
        Me.Colorderstatus.AppearanceCell.Options.UseForeColor = True
        Me.Colorderstatus.Caption = "Order Status"
        Me.Colorderstatus.FieldName = "orderstatus"
        Me.Colorderstatus.Name = "Colorderstatus"
        Me.Colorderstatus.Visible = True
        Me.Colorderstatus.VisibleIndex = 1
        '
        'cust_id
        '
        Me.cust_id.Caption = "cust id"
        Me.cust_id.FieldName = "cust_id"
        Me.cust_id.Name = "cust_id"
        '
        'customer_name
        '
        Me.customer_name.Caption = "Customer Name"
        Me.customer_name.FieldName = "customer_name"
        Me.customer_name.Name = "customer_name"
        Me.customer_name.Visible = True
        Me.customer_name.VisibleIndex = 2
        '
        'Colmobileno
        '
        Me.Colmobileno.Caption = "Mobile No"
        Me.Colmobileno.FieldName = "mobileno"
        Me.Colmobileno.Name = "Colmobileno"
        Me.Colmobileno.Visible = True
        Me.Colmobileno.VisibleIndex = 3
        '
        'Colorder_id
        '
        Me.Colorder_id.Caption = "order id"
        Me.Colorder_id.FieldName = "order_id"
        Me.Colorder_id.Name = "Colorder_id"
        Me.Colorder_id.Visible = True
        Me.Colorder_id.VisibleIndex = 4
        '
        'Colclientorderno
        '
        Me.Colclientorderno.Caption = "Client Order No"
        Me.Colclientorderno.FieldName = "clientorderno"
        Me.Colclientorderno.Name = "Colclientorderno"
        Me.Colclientorderno.Visible = True
        Me.Colclientorderno.VisibleIndex = 5
        '
        'Colcompanyorderno
        '
        Me.Colcompanyorderno.Caption = "Companyorderno"
        Me.Colcompanyorderno.FieldName = "companyorderno"
        Me.Colcompanyorderno.Name = "Colcompanyorderno"
        Me.Colcompanyorderno.Visible = True
        Me.Colcompanyorderno.VisibleIndex = 6
        '
        'Colsubtotal
        '
        Me.Colsubtotal.Caption = "sub total"
        Me.Colsubtotal.FieldName = "subtotal"
        Me.Colsubtotal.Name = "Colsubtotal"
        Me.Colsubtotal.Visible = True
        Me.Colsubtotal.VisibleIndex = 7
        '
        'Coltaxtotal
        '
        Me.Coltaxtotal.Caption = "tax total"
        Me.Coltaxtotal.FieldName = "taxtotal"
        Me.Coltaxtotal.Name = "Coltaxtotal"
        Me.Coltaxtotal.Visible = True
        Me.Coltaxtotal.VisibleIndex = 8
        '
        'Colgrandtotal
        '
        Me.Colgrandtotal.Caption = "Grand Total"
        Me.Colgrandtotal.FieldName = "grandtotal"
        Me.Colgrandtotal.Name = "Colgrandtotal"
        Me.Colgrandtotal.Visible = True
        Me.Colgrandtotal.VisibleIndex = 9
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "dateandtime"
        Me.GridColumn11.FieldName = "dateandtime"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 10
        '
        'Coldevliverytype
        '
        Me.Coldevliverytype.Caption = "devliverytype"
        Me.Coldevliverytype.FieldName = "devliverytype"
        Me.Coldevliverytype.Name = "Coldevliverytype"
        Me.Coldevliverytype.Visible = True
        Me.Coldevliverytype.VisibleIndex = 11
        '
        'colscheduleddate
        '
        Me.colscheduleddate.Caption = "scheduled date"
        Me.colscheduleddate.FieldName = "scheduleddate"
        Me.colscheduleddate.Name = "colscheduleddate"
        Me.colscheduleddate.Visible = True
        Me.colscheduleddate.VisibleIndex = 12
        '
        'Colshippingaddress
        '
        Me.Colshippingaddress.Caption = "Shipping Address"
        Me.Colshippingaddress.FieldName = "shippingaddress"
        Me.Colshippingaddress.Name = "Colshippingaddress"
        Me.Colshippingaddress.Visible = True
        Me.Colshippingaddress.VisibleIndex = 13
        '
        'Collatlong
        '
        Me.Collatlong.Caption = "lat long"
        Me.Collatlong.FieldName = "latlong"
        Me.Collatlong.Name = "Collatlong"
        Me.Collatlong.Visible = True
        Me.Collatlong.VisibleIndex = 14
        '
        'ColRemark
        '
        Me.ColRemark.Caption = "Remark"
        Me.ColRemark.FieldName = "Remark"
        Me.ColRemark.Name = "ColRemark"
        Me.ColRemark.Visible = True
        Me.ColRemark.VisibleIndex = 15
        '
        'Colcompany_id
        '
        Me.Colcompany_id.Caption = "Company Id"
        Me.Colcompany_id.FieldName = "company_id"
        Me.Colcompany_id.Name = "Colcompany_id"
        '
        'onlinepayment
        '
        Me.onlinepayment.Caption = "Online Payment"
        Me.onlinepayment.FieldName = "onlinepayment"
        Me.onlinepayment.Name = "onlinepayment"
        Me.onlinepayment.Visible = True
        Me.onlinepayment.VisibleIndex = 16
        '
        'Colfield_id
        '
        Me.Colfield_id.Caption = "Field Id"
        Me.Colfield_id.FieldName = "field_id"
        Me.Colfield_id.Name = "Colfield_id"
        '
        'Colfield_agent
        '
        Me.Colfield_agent.Caption = "Field Agent"
        Me.Colfield_agent.FieldName = "field_agent"
        Me.Colfield_agent.Name = "Colfield_agent"
        Me.Colfield_agent.Visible = True
        Me.Colfield_agent.VisibleIndex = 17
        '
        'Colzipcode
        '
        Me.Colzipcode.Caption = "zipcode"
        Me.Colzipcode.FieldName = "zipcode"
        Me.Colzipcode.Name = "Colzipcode"
        Me.Colzipcode.Visible = True
        Me.Colzipcode.VisibleIndex = 18
        '
        'Colbillingstatus
        '
        Me.Colbillingstatus.Caption = "billingstatus"
        Me.Colbillingstatus.FieldName = "billingstatus"
        Me.Colbillingstatus.Name = "Colbillingstatus"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(15, 15)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(1090, 435)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.DisplayMember = "Business Name"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "id"
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.DisplayMember = "GroupName"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "id"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Sale Invoice"
        Me.BindingSource1.DataSource = Me.SqlDataSource2
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionName = "JalteNix.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        ColumnExpression1.ColumnName = "Business Name"
        Table1.MetaSerializable = "185|30|125|379"
        Table1.Name = "Business"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        ColumnExpression2.ColumnName = "Invoice ID"
        Table2.MetaSerializable = "30|30|125|721"
        Table2.Name = "Sale Invoice"
        ColumnExpression2.Table = Table2
        Column2.Expression = ColumnExpression2
        ColumnExpression3.ColumnName = "Invoice Date"
        ColumnExpression3.Table = Table2
        Column3.Expression = ColumnExpression3
        ColumnExpression4.ColumnName = "Due Date"
        ColumnExpression4.Table = Table2
        Column4.Expression = ColumnExpression4
        ColumnExpression5.ColumnName = "Billing Address"
        ColumnExpression5.Table = Table2
        Column5.Expression = ColumnExpression5
        ColumnExpression6.ColumnName = "Shipping Address"
        ColumnExpression6.Table = Table2
        Column6.Expression = ColumnExpression6
        ColumnExpression7.ColumnName = "Total Discount"
        ColumnExpression7.Table = Table2
        Column7.Expression = ColumnExpression7
        ColumnExpression8.ColumnName = "Total Taxable"
        ColumnExpression8.Table = Table2
        Column8.Expression = ColumnExpression8
        ColumnExpression9.ColumnName = "Grand Total"
        ColumnExpression9.Table = Table2
        Column9.Expression = ColumnExpression9
        ColumnExpression10.ColumnName = "id"
        ColumnExpression10.Table = Table2
        Column10.Expression = ColumnExpression10
        ColumnExpression11.ColumnName = "GroupName"
        Table3.MetaSerializable = "340|30|125|113"
        Table3.Name = "tblBusinessGroup"
        ColumnExpression11.Table = Table3
        Column11.Expression = ColumnExpression11
        ColumnExpression12.ColumnName = "Counter_Name"
        ColumnExpression12.Table = Table2
        Column12.Expression = ColumnExpression12
        ColumnExpression13.ColumnName = "User_ID"
        ColumnExpression13.Table = Table2
        Column13.Expression = ColumnExpression13
        ColumnExpression14.ColumnName = "UserName"
        Table4.MetaSerializable = "495|30|125|208"
        Table4.Name = "Login"
        ColumnExpression14.Table = Table4
        Column14.Expression = ColumnExpression14
        Column15.Alias = "Sale Invoice_Business Name"
        ColumnExpression15.ColumnName = "Business Name"
        ColumnExpression15.Table = Table2
        Column15.Expression = ColumnExpression15
        ColumnExpression16.ColumnName = "Saleman_Name"
        Table5.MetaSerializable = "650|30|125|189"
        Table5.Name = "SalesMan_Master"
        ColumnExpression16.Table = Table5
        Column16.Expression = ColumnExpression16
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
        SelectQuery1.Columns.Add(Column11)
        SelectQuery1.Columns.Add(Column12)
        SelectQuery1.Columns.Add(Column13)
        SelectQuery1.Columns.Add(Column14)
        SelectQuery1.Columns.Add(Column15)
        SelectQuery1.Columns.Add(Column16)
        SelectQuery1.FilterString = "[Sale Invoice.Company Code] = ?Parameter1"
        SelectQuery1.GroupFilterString = ""
        SelectQuery1.MetaSerializable = "20|20|100|222"
        SelectQuery1.Name = "Sale Invoice"
        QueryParameter1.Name = "Parameter1"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "0"
        SelectQuery1.Parameters.Add(QueryParameter1)
        RelationColumnInfo1.NestedKeyColumn = "id"
        RelationColumnInfo1.ParentKeyColumn = "Business Name"
        Join1.KeyColumns.Add(RelationColumnInfo1)
        Join1.Nested = Table1
        Join1.Parent = Table2
        Join1.Type = DevExpress.Xpo.DB.JoinType.LeftOuter
        RelationColumnInfo2.NestedKeyColumn = "id"
        RelationColumnInfo2.ParentKeyColumn = "Group"
        Join2.KeyColumns.Add(RelationColumnInfo2)
        Join2.Nested = Table3
        Join2.Parent = Table2
        Join2.Type = DevExpress.Xpo.DB.JoinType.LeftOuter
        RelationColumnInfo3.NestedKeyColumn = "id"
        RelationColumnInfo3.ParentKeyColumn = "User_ID"
        Join3.KeyColumns.Add(RelationColumnInfo3)
        Join3.Nested = Table4
        Join3.Parent = Table2
        Join3.Type = DevExpress.Xpo.DB.JoinType.LeftOuter
        RelationColumnInfo4.NestedKeyColumn = "Salesman_ID"
        RelationColumnInfo4.ParentKeyColumn = "Salesman_ID"
        Join4.KeyColumns.Add(RelationColumnInfo4)
        Join4.Nested = Table5
        Join4.Parent = Table2
        Join4.Type = DevExpress.Xpo.DB.JoinType.LeftOuter
        SelectQuery1.Relations.Add(Join1)
        SelectQuery1.Relations.Add(Join2)
        SelectQuery1.Relations.Add(Join3)
        SelectQuery1.Relations.Add(Join4)
        SelectQuery1.Tables.Add(Table2)
        SelectQuery1.Tables.Add(Table1)
        SelectQuery1.Tables.Add(Table3)
        SelectQuery1.Tables.Add(Table4)
        SelectQuery1.Tables.Add(Table5)
        Me.SqlDataSource2.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource2.ResultSchemaSerializable = resources.GetString("SqlDataSource2.ResultSchemaSerializable")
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
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Padding = New System.Windows.Forms.Padding(15, 15, 5, 15)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1115, 465)
        Me.SplitContainerControl1.SplitterPosition = 0
        Me.SplitContainerControl1.TabIndex = 3
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "JalteNix.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression17.ColumnName = "Item Name"
        Table6.MetaSerializable = "250|30|125|512"
        Table6.Name = "Item"
        ColumnExpression17.Table = Table6
        Column17.Expression = ColumnExpression17
        ColumnExpression18.ColumnName = "HSN/SAC Detail"
        ColumnExpression18.Table = Table6
        Column18.Expression = ColumnExpression18
        ColumnExpression19.ColumnName = "Total Amt."
        Table7.MetaSerializable = "30|30|190|474"
        Table7.Name = "Sale Invoice Item List"
        ColumnExpression19.Table = Table7
        Column19.Expression = ColumnExpression19
        SelectQuery2.Columns.Add(Column17)
        SelectQuery2.Columns.Add(Column18)
        SelectQuery2.Columns.Add(Column19)
        SelectQuery2.FilterString = "[Sale Invoice Item List.Invoice Code] = ?Parameter1"
        SelectQuery2.GroupFilterString = ""
        SelectQuery2.MetaSerializable = "20|20|100|103"
        SelectQuery2.Name = "Sale Invoice Item List"
        QueryParameter2.Name = "Parameter1"
        QueryParameter2.Type = GetType(String)
        SelectQuery2.Parameters.Add(QueryParameter2)
        RelationColumnInfo5.NestedKeyColumn = "id"
        RelationColumnInfo5.ParentKeyColumn = "Item"
        Join5.KeyColumns.Add(RelationColumnInfo5)
        Join5.Nested = Table6
        Join5.Parent = Table7
        SelectQuery2.Relations.Add(Join5)
        SelectQuery2.Tables.Add(Table7)
        SelectQuery2.Tables.Add(Table6)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery2})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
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
        'ImageCollection2
        '
        Me.ImageCollection2.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageCollection2.ImageStream = CType(resources.GetObject("ImageCollection2.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection2.Images.SetKeyName(0, "FileInternetFax.png")
        '
        'Orderlist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Name = "Orderlist"
        Me.Size = New System.Drawing.Size(1115, 465)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents buttonImages As ImageList
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SqlDataSource2 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents BindingSource1 As BindingSource
    Friend WithEvents ImageCollection2 As DevExpress.Utils.ImageCollection
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents cust_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents customer_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Colmobileno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Colorder_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Colclientorderno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Colcompanyorderno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Colsubtotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Coltaxtotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Colgrandtotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Coldevliverytype As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colscheduleddate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Colshippingaddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Collatlong As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColRemark As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Colorderstatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Colcompany_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents onlinepayment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Colfield_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Colfield_agent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Colzipcode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Colbillingtype As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Colbillingstatus As DevExpress.XtraGrid.Columns.GridColumn
End Class
