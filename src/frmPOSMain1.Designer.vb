Partial Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPOSMain1))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.TileViewColumn74 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn86 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn38 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn68 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.TileViewColumn32 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn2 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colImage = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colItemName = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colSellingPrice = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colGroupName = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn14 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New JalteNix.DrateNex_OfficeDataSet()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RepositoryItemButtonEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RepositoryItemButtonEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.StyleController1 = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.SaleInvoiceItemListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl15 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl8 = New DevExpress.XtraGrid.GridControl()
        Me.SqlDataSource2 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.TileView5 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.TileViewColumn73 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn75 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn76 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn77 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn78 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn79 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn80 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn81 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn82 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn83 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn84 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn85 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn87 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn88 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn89 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn90 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn91 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn92 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn93 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn94 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn95 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn96 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn97 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn98 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn99 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn100 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn101 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn102 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn103 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn104 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn105 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn106 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn107 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn108 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridControl7 = New DevExpress.XtraGrid.GridControl()
        Me.TileView4 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.TileViewColumn37 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn39 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn40 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn41 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn42 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn43 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn44 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn45 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn46 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn47 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn48 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn49 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn50 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn51 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn52 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn53 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn54 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn55 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn56 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn57 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn58 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn59 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn60 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn61 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn62 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn63 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn64 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn65 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn66 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn67 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn69 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn70 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn71 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn72 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridControl6 = New DevExpress.XtraGrid.GridControl()
        Me.TileView3 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.TileViewColumn1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn3 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn4 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn5 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn6 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn7 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn8 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn9 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn10 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn11 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn12 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn13 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn15 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn16 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn17 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn18 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn19 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn20 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn21 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn22 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn23 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn24 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn25 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn26 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn27 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn28 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn29 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn30 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn31 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn33 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn34 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn35 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn36 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.TileView1 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.colid1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colType1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colIGST1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colSGST1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCGST1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCESS1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCost = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colLowStockAlert = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colGetOrderOnAlert = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colPurchasePrice = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colMeasure = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colDiscount = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colDescription1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCompanyCode1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colExpireDate = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colGroup = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colSendSMSOnLowStock = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colSellIncludeTax = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colPurchaseIncludeTax = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colProductType = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colBrand = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colTag = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colVariantType = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colVariantName = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colFindKey = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colHilightTag = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colRateEditable = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colAskWeight = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colWeight = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.PanelControl16 = New DevExpress.XtraEditors.PanelControl()
        Me.GridLookUpEdit4 = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.TagBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colName2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridLookUpEdit2 = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.BrandBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridLookUpEdit2View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colName1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colid3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridLookUpEdit3 = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.ProductTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colid2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SeparatorControl13 = New DevExpress.XtraEditors.SeparatorControl()
        Me.GridLookUpEdit7 = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.ItemGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TileView2 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.colid4 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colCompanyCode2 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.PictureEdit3 = New DevExpress.XtraEditors.PictureEdit()
        Me.PictureEdit7 = New DevExpress.XtraEditors.PictureEdit()
        Me.SeparatorControl15 = New DevExpress.XtraEditors.SeparatorControl()
        Me.GridLookUpEdit5 = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridView10 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.DropDownButton4 = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenu3 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnTodaySales = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCashCounter = New DevExpress.XtraBars.BarButtonItem()
        Me.btnShortCut = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
        Me.CmbLayout = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        Me.CmbOrder = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCurrentSms = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClosingSms = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCurrentEmail = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClosingEmail = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenu2 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.SaleInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BusinessBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VariantTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ParkBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Park_ListBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.Sale_Invoice_Item_ListTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_Item_ListTableAdapter()
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.CompanyTableAdapter()
        Me.ItemTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.ItemTableAdapter()
        Me.BusinessTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.BusinessTableAdapter()
        Me.Sale_InvoiceTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.Sale_InvoiceTableAdapter()
        Me.BrandTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.BrandTableAdapter()
        Me.Product_TypeTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.Product_TypeTableAdapter()
        Me.TagTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.TagTableAdapter()
        Me.Variant_TypeTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.Variant_TypeTableAdapter()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.colItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ParkTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.ParkTableAdapter()
        Me.Park_ListTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.Park_ListTableAdapter()
        Me.Item_GroupTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.Item_GroupTableAdapter()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.DropDownButton1 = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupControlContainer1 = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.SeparatorControl10 = New DevExpress.XtraEditors.SeparatorControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblCounter = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.Master_CategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SimpleButton20 = New DevExpress.XtraEditors.SimpleButton()
        Me.DropDownButton3 = New DevExpress.XtraEditors.DropDownButton()
        Me.DropDownButton2 = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTaxableValues = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCGSTAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSGSTAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIGSTAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCESS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCESSAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalAmt_ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompanyCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLastQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.perdiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPlus = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnMinus = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.stablerate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colweightfrommachine = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGSTDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWithoutGSTRate_New = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colposweight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmesure = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colB2cTaxable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsaving = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colwithoutGSTTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWithoutGSTDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWithoutGSTRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit4 = New DevExpress.XtraEditors.PictureEdit()
        Me.SeparatorControl9 = New DevExpress.XtraEditors.SeparatorControl()
        Me.GridLookUpEdit1 = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colItemName1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.SeparatorControl8 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.CmdPayment = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.ChkNoPrint = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.ChkPayOption = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkDirectPrint = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUnparkandDel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUnpark = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBusinessName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalInvoice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalTaxable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalTax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalIGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalSGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalCGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalCESS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrandTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepUnPark = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.PnlPaymentOption = New DevExpress.XtraEditors.PanelControl()
        Me.PnlDetail = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lbltype = New DevExpress.XtraEditors.LabelControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.CmbWallet = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblDetail = New DevExpress.XtraEditors.LabelControl()
        Me.cmbBank = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtDetail = New DevExpress.XtraEditors.TextEdit()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtTraID = New DevExpress.XtraEditors.TextEdit()
        Me.lblTraID = New DevExpress.XtraEditors.LabelControl()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.lblAmt = New DevExpress.XtraEditors.LabelControl()
        Me.txtAmount = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton16 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_ok = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Col_Type = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Col_Detail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Col_T_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Col_Amount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Col_User_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Col_Company_Code = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RBtnDelete = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.btn_Close = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton15 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_LAYOFF = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_OnAC = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_DebitCard = New DevExpress.XtraEditors.SimpleButton()
        Me.Btn_Wallet = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_CreditCard = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_Cash = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_Cheque = New DevExpress.XtraEditors.SimpleButton()
        Me.lblDiscount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.PnlStaffManage = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton19 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton18 = New DevExpress.XtraEditors.SimpleButton()
        Me.ComboBoxEdit2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton21 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.Master_CategoryTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.Master_CategoryTableAdapter()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StyleController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaleInvoiceItemListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel2.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl15.SuspendLayout()
        CType(Me.GridControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl16.SuspendLayout()
        CType(Me.GridLookUpEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TagBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrandBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit2View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.PopupMenu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbLayout.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbOrder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaleInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusinessBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VariantTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParkBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Park_ListBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        CType(Me.PopupControlContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupControlContainer1.SuspendLayout()
        CType(Me.SeparatorControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Master_CategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMinus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.CmdPayment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkNoPrint.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkPayOption.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkDirectPrint.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepUnPark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnlPaymentOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlPaymentOption.SuspendLayout()
        Me.PnlDetail.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.CmbWallet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBank.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.txtTraID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RBtnDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnlStaffManage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlStaffManage.SuspendLayout()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        Me.SuspendLayout()
        '
        'TileViewColumn74
        '
        Me.TileViewColumn74.FieldName = "Item Name"
        Me.TileViewColumn74.Name = "TileViewColumn74"
        Me.TileViewColumn74.OptionsColumn.AllowEdit = False
        Me.TileViewColumn74.OptionsColumn.ReadOnly = True
        Me.TileViewColumn74.Visible = True
        Me.TileViewColumn74.VisibleIndex = 2
        '
        'TileViewColumn86
        '
        Me.TileViewColumn86.FieldName = "Selling Price"
        Me.TileViewColumn86.Name = "TileViewColumn86"
        Me.TileViewColumn86.Visible = True
        Me.TileViewColumn86.VisibleIndex = 14
        '
        'TileViewColumn38
        '
        Me.TileViewColumn38.FieldName = "Item Name"
        Me.TileViewColumn38.Name = "TileViewColumn38"
        Me.TileViewColumn38.OptionsColumn.AllowEdit = False
        Me.TileViewColumn38.OptionsColumn.ReadOnly = True
        Me.TileViewColumn38.Visible = True
        Me.TileViewColumn38.VisibleIndex = 2
        '
        'TileViewColumn68
        '
        Me.TileViewColumn68.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.TileViewColumn68.FieldName = "Image"
        Me.TileViewColumn68.MinWidth = 10
        Me.TileViewColumn68.Name = "TileViewColumn68"
        Me.TileViewColumn68.Visible = True
        Me.TileViewColumn68.VisibleIndex = 1
        Me.TileViewColumn68.Width = 1
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'TileViewColumn32
        '
        Me.TileViewColumn32.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.TileViewColumn32.FieldName = "Image"
        Me.TileViewColumn32.MinWidth = 10
        Me.TileViewColumn32.Name = "TileViewColumn32"
        Me.TileViewColumn32.Visible = True
        Me.TileViewColumn32.VisibleIndex = 1
        Me.TileViewColumn32.Width = 1
        '
        'TileViewColumn2
        '
        Me.TileViewColumn2.FieldName = "Item Name"
        Me.TileViewColumn2.Name = "TileViewColumn2"
        Me.TileViewColumn2.OptionsColumn.AllowEdit = False
        Me.TileViewColumn2.OptionsColumn.ReadOnly = True
        Me.TileViewColumn2.Visible = True
        Me.TileViewColumn2.VisibleIndex = 2
        '
        'colImage
        '
        Me.colImage.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.colImage.FieldName = "Image"
        Me.colImage.MinWidth = 10
        Me.colImage.Name = "colImage"
        Me.colImage.Visible = True
        Me.colImage.VisibleIndex = 1
        Me.colImage.Width = 1
        '
        'colItemName
        '
        Me.colItemName.FieldName = "Item Name"
        Me.colItemName.Name = "colItemName"
        Me.colItemName.OptionsColumn.AllowEdit = False
        Me.colItemName.OptionsColumn.ReadOnly = True
        Me.colItemName.Visible = True
        Me.colItemName.VisibleIndex = 2
        '
        'colSellingPrice
        '
        Me.colSellingPrice.FieldName = "Selling Price"
        Me.colSellingPrice.Name = "colSellingPrice"
        Me.colSellingPrice.Visible = True
        Me.colSellingPrice.VisibleIndex = 14
        '
        'colGroupName
        '
        Me.colGroupName.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colGroupName.AppearanceCell.Options.UseFont = True
        Me.colGroupName.AppearanceCell.Options.UseTextOptions = True
        Me.colGroupName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupName.FieldName = "Group Name"
        Me.colGroupName.Name = "colGroupName"
        Me.colGroupName.Visible = True
        Me.colGroupName.VisibleIndex = 0
        '
        'TileViewColumn14
        '
        Me.TileViewColumn14.FieldName = "Selling Price"
        Me.TileViewColumn14.Name = "TileViewColumn14"
        Me.TileViewColumn14.Visible = True
        Me.TileViewColumn14.VisibleIndex = 14
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.ItemBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "Item Name"
        Me.RepositoryItemLookUpEdit1.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = "No item available.."
        Me.RepositoryItemLookUpEdit1.ValueMember = "id"
        '
        'ItemBindingSource
        '
        Me.ItemBindingSource.DataMember = "Item"
        Me.ItemBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.Appearance.BackColor = System.Drawing.Color.White
        Me.RepositoryItemButtonEdit1.Appearance.Image = CType(resources.GetObject("RepositoryItemButtonEdit1.Appearance.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit1.Appearance.Options.UseBackColor = True
        Me.RepositoryItemButtonEdit1.Appearance.Options.UseImage = True
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("RepositoryItemButtonEdit1.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit1.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        Me.RepositoryItemButtonEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'RepositoryItemButtonEdit2
        '
        Me.RepositoryItemButtonEdit2.Appearance.Image = CType(resources.GetObject("RepositoryItemButtonEdit2.Appearance.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit2.Appearance.Options.UseImage = True
        Me.RepositoryItemButtonEdit2.AutoHeight = False
        Me.RepositoryItemButtonEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("RepositoryItemButtonEdit2.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit2.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit2.Name = "RepositoryItemButtonEdit2"
        Me.RepositoryItemButtonEdit2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'RepositoryItemButtonEdit3
        '
        Me.RepositoryItemButtonEdit3.AutoHeight = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
End Class
