<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmBank_Balance
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TileViewItemElement1 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement2 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement3 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBank_Balance))
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Me.colbank = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BanksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New JalteNix.DrateNex_OfficeDataSet()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BankBalanceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TileView1 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.colid = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCredit = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colDebit = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCompanyCode = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.SearchControl1 = New DevExpress.XtraEditors.SearchControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.Bank_BalanceTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.Bank_BalanceTableAdapter()
        Me.BankBalanceLedgerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Bank_Balance_LedgerTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.Bank_Balance_LedgerTableAdapter()
        Me.BanksTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.BanksTableAdapter()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.AdvBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colType = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.coltop = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCompany_Code = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIdenty = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDR_CR = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colbottom = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colid1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDate = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colDoc_No = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.center = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClosing_Balance = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCredit1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDebit1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClosing_Balance1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.OfficeNavigationBar1 = New DevExpress.XtraBars.Navigation.OfficeNavigationBar()
        Me.NavigationBarItem1 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        Me.NavigationBarItem2 = New DevExpress.XtraBars.Navigation.NavigationBarItem()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BanksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankBalanceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankBalanceLedgerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OfficeNavigationBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colbank
        '
        Me.colbank.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colbank.AppearanceCell.Options.UseFont = True
        Me.colbank.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colbank.FieldName = "BankName"
        Me.colbank.Name = "colbank"
        Me.colbank.Visible = True
        Me.colbank.VisibleIndex = 1
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.BanksBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "Bank Name"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "id"
        '
        'BanksBindingSource
        '
        Me.BanksBindingSource.DataMember = "Banks"
        Me.BanksBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.FieldName = "GridColumn1"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.UnboundExpression = "Iif([Credit] Is Null, 'Debit: ₹ ' + ToInt([Debit]) + '/-', 'Credit ₹ ' + ToInt([Cr" &
    "edit]) + '/-')"
        Me.GridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 5
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Controls.Add(Me.SearchControl1)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(262, 399)
        Me.PanelControl1.TabIndex = 1
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataSource = Me.BankBalanceBindingSource
        Me.GridControl1.Location = New System.Drawing.Point(1, 83)
        Me.GridControl1.MainView = Me.TileView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(259, 306)
        Me.GridControl1.TabIndex = 5
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView1})
        '
        'BankBalanceBindingSource
        '
        Me.BankBalanceBindingSource.DataMember = "Bank Balance"
        Me.BankBalanceBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'TileView1
        '
        Me.TileView1.Appearance.ItemHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TileView1.Appearance.ItemHovered.Options.UseBackColor = True
        Me.TileView1.Appearance.ItemNormal.BackColor = System.Drawing.Color.White
        Me.TileView1.Appearance.ItemNormal.Options.UseBackColor = True
        Me.TileView1.Appearance.ItemSelected.BackColor = System.Drawing.Color.AliceBlue
        Me.TileView1.Appearance.ItemSelected.Options.UseBackColor = True
        Me.TileView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colbank, Me.colCredit, Me.colDebit, Me.colCompanyCode, Me.GridColumn1})
        Me.TileView1.ContextButtonOptions.Indent = 5
        Me.TileView1.FocusBorderColor = System.Drawing.Color.Azure
        Me.TileView1.GridControl = Me.GridControl1
        Me.TileView1.Name = "TileView1"
        Me.TileView1.OptionsBehavior.AllowSmoothScrolling = True
        Me.TileView1.OptionsTiles.AllowItemHover = True
        Me.TileView1.OptionsTiles.AllowPressAnimation = False
        Me.TileView1.OptionsTiles.HorizontalContentAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.TileView1.OptionsTiles.IndentBetweenGroups = 0
        Me.TileView1.OptionsTiles.IndentBetweenItems = 1
        Me.TileView1.OptionsTiles.ItemBorderVisibility = DevExpress.XtraEditors.TileItemBorderVisibility.HoverAndPressed
        Me.TileView1.OptionsTiles.ItemPadding = New System.Windows.Forms.Padding(12, 12, 12, 8)
        Me.TileView1.OptionsTiles.ItemSize = New System.Drawing.Size(270, 60)
        Me.TileView1.OptionsTiles.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TileView1.OptionsTiles.Padding = New System.Windows.Forms.Padding(0)
        Me.TileView1.OptionsTiles.VerticalContentAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TileView1.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        TileViewItemElement1.AnchorAlignment = DevExpress.Utils.AnchorAlignment.TopLeft
        TileViewItemElement1.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement1.Appearance.Normal.Options.UseFont = True
        TileViewItemElement1.Column = Me.colbank
        TileViewItemElement1.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement1.ImageSize = New System.Drawing.Size(28, 28)
        TileViewItemElement1.Text = "colbank"
        TileViewItemElement2.Appearance.Normal.ForeColor = System.Drawing.Color.Gray
        TileViewItemElement2.Appearance.Normal.Options.UseForeColor = True
        TileViewItemElement2.Column = Me.GridColumn1
        TileViewItemElement2.Text = "GridColumn1"
        TileViewItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileViewItemElement2.TextLocation = New System.Drawing.Point(34, 24)
        TileViewItemElement3.AnchorAlignment = DevExpress.Utils.AnchorAlignment.Left
        TileViewItemElement3.AnchorIndent = 0
        TileViewItemElement3.Appearance.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        TileViewItemElement3.Appearance.Normal.Options.UseBackColor = True
        TileViewItemElement3.Height = 69
        TileViewItemElement3.Text = ""
        TileViewItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileViewItemElement3.TextLocation = New System.Drawing.Point(-11, -10)
        TileViewItemElement3.Width = 4
        Me.TileView1.TileTemplate.Add(TileViewItemElement1)
        Me.TileView1.TileTemplate.Add(TileViewItemElement2)
        Me.TileView1.TileTemplate.Add(TileViewItemElement3)
        Me.TileView1.ViewCaption = "Inbox"
        '
        'colid
        '
        Me.colid.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colid.AppearanceCell.Options.UseFont = True
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        '
        'colCredit
        '
        Me.colCredit.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCredit.AppearanceCell.Options.UseFont = True
        Me.colCredit.FieldName = "Credit"
        Me.colCredit.Name = "colCredit"
        Me.colCredit.Visible = True
        Me.colCredit.VisibleIndex = 2
        '
        'colDebit
        '
        Me.colDebit.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colDebit.AppearanceCell.Options.UseFont = True
        Me.colDebit.DisplayFormat.FormatString = "₹ {0:n2}"
        Me.colDebit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDebit.FieldName = "Debit"
        Me.colDebit.Name = "colDebit"
        Me.colDebit.Visible = True
        Me.colDebit.VisibleIndex = 3
        '
        'colCompanyCode
        '
        Me.colCompanyCode.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCompanyCode.AppearanceCell.Options.UseFont = True
        Me.colCompanyCode.FieldName = "Company Code"
        Me.colCompanyCode.Name = "colCompanyCode"
        Me.colCompanyCode.Visible = True
        Me.colCompanyCode.VisibleIndex = 4
        '
        'SearchControl1
        '
        Me.SearchControl1.Location = New System.Drawing.Point(15, 55)
        Me.SearchControl1.Name = "SearchControl1"
        Me.SearchControl1.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SearchControl1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchControl1.Properties.Appearance.Options.UseBackColor = True
        Me.SearchControl1.Properties.Appearance.Options.UseFont = True
        Me.SearchControl1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.SearchButton(CType(resources.GetObject("SearchControl1.Properties.Buttons"), System.Drawing.Image), CType(resources.GetObject("SearchControl1.Properties.Buttons1"), System.Drawing.Image), -1, DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.VertAlignment.Center, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("SearchControl1.Properties.Buttons2"), System.Drawing.Image), CType(resources.GetObject("SearchControl1.Properties.Buttons3"), System.Drawing.Image), CType(resources.GetObject("SearchControl1.Properties.Buttons4"), System.Drawing.Image), CType(resources.GetObject("SearchControl1.Properties.Buttons5"), System.Drawing.Image), "", Nothing, Nothing, True, True)})
        Me.SearchControl1.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.SearchControl1.Properties.ShowClearButton = False
        Me.SearchControl1.Size = New System.Drawing.Size(230, 22)
        Me.SearchControl1.TabIndex = 4
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 17.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(15, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(71, 28)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Banks"
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SeparatorControl1.LineAlignment = DevExpress.XtraEditors.Alignment.Center
        Me.SeparatorControl1.LineOrientation = System.Windows.Forms.Orientation.Vertical
        Me.SeparatorControl1.Location = New System.Drawing.Point(252, 0)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(9, 0, 0, 9)
        Me.SeparatorControl1.Size = New System.Drawing.Size(10, 399)
        Me.SeparatorControl1.TabIndex = 0
        '
        'Bank_BalanceTableAdapter
        '
        Me.Bank_BalanceTableAdapter.ClearBeforeFill = True
        '
        'BankBalanceLedgerBindingSource
        '
        Me.BankBalanceLedgerBindingSource.DataMember = "Bank Balance Ledger"
        Me.BankBalanceLedgerBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'Bank_Balance_LedgerTableAdapter
        '
        Me.Bank_Balance_LedgerTableAdapter.ClearBeforeFill = True
        '
        'BanksTableAdapter
        '
        Me.BanksTableAdapter.ClearBeforeFill = True
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataSource = Me.BankBalanceLedgerBindingSource
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl2.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl2.Location = New System.Drawing.Point(268, 11)
        Me.GridControl2.MainView = Me.AdvBandedGridView1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichTextEdit1, Me.RepositoryItemButtonEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(358, 378)
        Me.GridControl2.TabIndex = 3
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdvBandedGridView1})
        '
        'AdvBandedGridView1
        '
        Me.AdvBandedGridView1.Appearance.Empty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AdvBandedGridView1.Appearance.Empty.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.Row.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AdvBandedGridView1.Appearance.Row.Options.UseBackColor = True
        Me.AdvBandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand2, Me.GridBand1, Me.gridBand4, Me.gridBand7, Me.gridBand6})
        Me.AdvBandedGridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AdvBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colid1, Me.colDate, Me.colType, Me.colDoc_No, Me.colCredit1, Me.colDebit1, Me.colClosing_Balance, Me.colCompany_Code, Me.colIdenty, Me.colDR_CR, Me.coltop, Me.colbottom, Me.BandedGridColumn1, Me.colClosing_Balance1, Me.center})
        Me.AdvBandedGridView1.GridControl = Me.GridControl2
        Me.AdvBandedGridView1.Name = "AdvBandedGridView1"
        Me.AdvBandedGridView1.OptionsView.ColumnAutoWidth = True
        Me.AdvBandedGridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.AdvBandedGridView1.OptionsView.ShowGroupPanel = False
        Me.AdvBandedGridView1.RowHeight = 25
        '
        'gridBand2
        '
        Me.gridBand2.Caption = "gridBand2"
        Me.gridBand2.Columns.Add(Me.colType)
        Me.gridBand2.Name = "gridBand2"
        Me.gridBand2.OptionsBand.AllowSize = False
        Me.gridBand2.OptionsBand.FixedWidth = True
        Me.gridBand2.VisibleIndex = 0
        Me.gridBand2.Width = 64
        '
        'colType
        '
        Me.colType.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colType.AppearanceCell.Options.UseFont = True
        Me.colType.AutoFillDown = True
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.OptionsColumn.AllowSize = False
        Me.colType.OptionsColumn.FixedWidth = True
        Me.colType.Visible = True
        Me.colType.Width = 64
        '
        'GridBand1
        '
        Me.GridBand1.Caption = "GridBand1"
        Me.GridBand1.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand3})
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 1
        Me.GridBand1.Width = 75
        '
        'gridBand3
        '
        Me.gridBand3.Caption = "gridBand3"
        Me.gridBand3.Columns.Add(Me.coltop)
        Me.gridBand3.Columns.Add(Me.colCompany_Code)
        Me.gridBand3.Columns.Add(Me.colIdenty)
        Me.gridBand3.Columns.Add(Me.colDR_CR)
        Me.gridBand3.Columns.Add(Me.colbottom)
        Me.gridBand3.Columns.Add(Me.colid1)
        Me.gridBand3.Columns.Add(Me.colDate)
        Me.gridBand3.Name = "gridBand3"
        Me.gridBand3.VisibleIndex = 0
        Me.gridBand3.Width = 75
        '
        'coltop
        '
        Me.coltop.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltop.AppearanceCell.Options.UseFont = True
        Me.coltop.Caption = "coltop"
        Me.coltop.DisplayFormat.FormatString = "dddd, dd MMMM yyyy"
        Me.coltop.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coltop.FieldName = "Date"
        Me.coltop.Name = "coltop"
        Me.coltop.Visible = True
        '
        'colCompany_Code
        '
        Me.colCompany_Code.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCompany_Code.AppearanceCell.Options.UseFont = True
        Me.colCompany_Code.FieldName = "Company Code"
        Me.colCompany_Code.Name = "colCompany_Code"
        '
        'colIdenty
        '
        Me.colIdenty.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colIdenty.AppearanceCell.Options.UseFont = True
        Me.colIdenty.FieldName = "identy"
        Me.colIdenty.Name = "colIdenty"
        '
        'colDR_CR
        '
        Me.colDR_CR.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colDR_CR.AppearanceCell.Options.UseFont = True
        Me.colDR_CR.FieldName = "DR/CR"
        Me.colDR_CR.Name = "colDR_CR"
        '
        'colbottom
        '
        Me.colbottom.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colbottom.AppearanceCell.ForeColor = System.Drawing.Color.Gray
        Me.colbottom.AppearanceCell.Options.UseFont = True
        Me.colbottom.AppearanceCell.Options.UseForeColor = True
        Me.colbottom.Caption = "colbottom"
        Me.colbottom.FieldName = "Type"
        Me.colbottom.Name = "colbottom"
        Me.colbottom.RowIndex = 1
        Me.colbottom.Visible = True
        '
        'colid1
        '
        Me.colid1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colid1.AppearanceCell.Options.UseFont = True
        Me.colid1.FieldName = "id"
        Me.colid1.Name = "colid1"
        Me.colid1.RowIndex = 2
        '
        'colDate
        '
        Me.colDate.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colDate.AppearanceCell.Options.UseFont = True
        Me.colDate.FieldName = "Date"
        Me.colDate.Name = "colDate"
        Me.colDate.RowIndex = 3
        '
        'gridBand4
        '
        Me.gridBand4.Caption = "gridBand4"
        Me.gridBand4.Columns.Add(Me.colDoc_No)
        Me.gridBand4.Name = "gridBand4"
        Me.gridBand4.VisibleIndex = 2
        Me.gridBand4.Width = 75
        '
        'colDoc_No
        '
        Me.colDoc_No.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colDoc_No.AppearanceCell.Options.UseFont = True
        Me.colDoc_No.AutoFillDown = True
        Me.colDoc_No.FieldName = "Doc No"
        Me.colDoc_No.Name = "colDoc_No"
        Me.colDoc_No.Visible = True
        '
        'gridBand7
        '
        Me.gridBand7.Caption = "gridBand7"
        Me.gridBand7.Columns.Add(Me.center)
        Me.gridBand7.Name = "gridBand7"
        Me.gridBand7.VisibleIndex = 3
        Me.gridBand7.Width = 113
        '
        'center
        '
        Me.center.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.center.AppearanceCell.ForeColor = System.Drawing.Color.Black
        Me.center.AppearanceCell.Options.UseFont = True
        Me.center.AppearanceCell.Options.UseForeColor = True
        Me.center.AppearanceCell.Options.UseTextOptions = True
        Me.center.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.center.AutoFillDown = True
        Me.center.Caption = "center"
        Me.center.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.center.FieldName = "center"
        Me.center.Name = "center"
        Me.center.UnboundExpression = "Iif([Credit] Is Null, '<color=gray>Debit</color>: ₹ ' + [Debit], '<color=gray>C" &
    "rebit</color> :<color=gray> ₹ ' + [Credit] + '</color>')"
        Me.center.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.center.Visible = True
        Me.center.Width = 113
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        Me.RepositoryItemButtonEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'gridBand6
        '
        Me.gridBand6.Caption = "gridBand6"
        Me.gridBand6.Columns.Add(Me.BandedGridColumn1)
        Me.gridBand6.Columns.Add(Me.colClosing_Balance)
        Me.gridBand6.Name = "gridBand6"
        Me.gridBand6.VisibleIndex = 4
        Me.gridBand6.Width = 75
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BandedGridColumn1.AppearanceCell.Options.UseFont = True
        Me.BandedGridColumn1.AutoFillDown = True
        Me.BandedGridColumn1.Caption = "BandedGridColumn1"
        Me.BandedGridColumn1.DisplayFormat.FormatString = "₹ {0}"
        Me.BandedGridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.BandedGridColumn1.FieldName = "Closing Balance"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.UnboundExpression = "Replace('[Closing_Balance]', 'DR', '')"
        Me.BandedGridColumn1.Visible = True
        '
        'colClosing_Balance
        '
        Me.colClosing_Balance.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colClosing_Balance.AppearanceCell.Options.UseFont = True
        Me.colClosing_Balance.AutoFillDown = True
        Me.colClosing_Balance.Name = "colClosing_Balance"
        Me.colClosing_Balance.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'colCredit1
        '
        Me.colCredit1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCredit1.AppearanceCell.ForeColor = System.Drawing.Color.Gray
        Me.colCredit1.AppearanceCell.Options.UseFont = True
        Me.colCredit1.AppearanceCell.Options.UseForeColor = True
        Me.colCredit1.DisplayFormat.FormatString = "Credit: ₹ {0:n2}"
        Me.colCredit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCredit1.FieldName = "Credit"
        Me.colCredit1.Name = "colCredit1"
        Me.colCredit1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Credit", "SUM=Credit: ₹ {0:n2}")})
        Me.colCredit1.Visible = True
        '
        'colDebit1
        '
        Me.colDebit1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colDebit1.AppearanceCell.ForeColor = System.Drawing.Color.Black
        Me.colDebit1.AppearanceCell.Options.UseFont = True
        Me.colDebit1.AppearanceCell.Options.UseForeColor = True
        Me.colDebit1.DisplayFormat.FormatString = "Debit: ₹ {0:n2}"
        Me.colDebit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDebit1.FieldName = "Debit"
        Me.colDebit1.Name = "colDebit1"
        Me.colDebit1.RowIndex = 1
        Me.colDebit1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Debit", "SUM=Debit: ₹ {0:n2}")})
        Me.colDebit1.Visible = True
        '
        'colClosing_Balance1
        '
        Me.colClosing_Balance1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colClosing_Balance1.AppearanceCell.Options.UseFont = True
        Me.colClosing_Balance1.FieldName = "Closing_Balance"
        Me.colClosing_Balance1.Name = "colClosing_Balance1"
        '
        'RepositoryItemRichTextEdit1
        '
        Me.RepositoryItemRichTextEdit1.Name = "RepositoryItemRichTextEdit1"
        Me.RepositoryItemRichTextEdit1.ShowCaretInReadOnly = False
        '
        'OfficeNavigationBar1
        '
        Me.OfficeNavigationBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.OfficeNavigationBar1.Items.AddRange(New DevExpress.XtraBars.Navigation.NavigationBarItem() {Me.NavigationBarItem1, Me.NavigationBarItem2})
        Me.OfficeNavigationBar1.Location = New System.Drawing.Point(0, 399)
        Me.OfficeNavigationBar1.Name = "OfficeNavigationBar1"
        Me.OfficeNavigationBar1.Size = New System.Drawing.Size(636, 45)
        Me.OfficeNavigationBar1.TabIndex = 4
        Me.OfficeNavigationBar1.Text = "OfficeNavigationBar1"
        '
        'NavigationBarItem1
        '
        Me.NavigationBarItem1.Name = "NavigationBarItem1"
        Me.NavigationBarItem1.Text = "List"
        '
        'NavigationBarItem2
        '
        Me.NavigationBarItem2.Name = "NavigationBarItem2"
        Me.NavigationBarItem2.Text = "Advanced"
        '
        'frmBank_Balance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.OfficeNavigationBar1)
        Me.Name = "frmBank_Balance"
        Me.Size = New System.Drawing.Size(636, 444)
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BanksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankBalanceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankBalanceLedgerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OfficeNavigationBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SearchControl1 As DevExpress.XtraEditors.SearchControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents BankBalanceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrateNex_OfficeDataSet As DrateNex_OfficeDataSet
    Friend WithEvents Bank_BalanceTableAdapter As DrateNex_OfficeDataSetTableAdapters.Bank_BalanceTableAdapter
    Friend WithEvents BankBalanceLedgerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Bank_Balance_LedgerTableAdapter As DrateNex_OfficeDataSetTableAdapters.Bank_Balance_LedgerTableAdapter
    Friend WithEvents BanksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BanksTableAdapter As DrateNex_OfficeDataSetTableAdapters.BanksTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents TileView1 As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colbank As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colCredit As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colDebit As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colCompanyCode As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents AdvBandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colType As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents coltop As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCompany_Code As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIdenty As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDR_CR As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colbottom As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colid1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDate As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colDoc_No As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents center As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClosing_Balance As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCredit1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDebit1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClosing_Balance1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents OfficeNavigationBar1 As DevExpress.XtraBars.Navigation.OfficeNavigationBar
    Friend WithEvents NavigationBarItem1 As DevExpress.XtraBars.Navigation.NavigationBarItem
    Friend WithEvents NavigationBarItem2 As DevExpress.XtraBars.Navigation.NavigationBarItem
End Class
