Partial Class Add_New_Item
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule8 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit()
        Me.LookUpEdit5 = New DevExpress.XtraEditors.LookUpEdit()
        Me.TblOfferBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New JalteNix.DrateNex_OfficeDataSet()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.ItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckEdit6 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit5 = New DevExpress.XtraEditors.CheckEdit()
        Me.LookUpEdit4 = New DevExpress.XtraEditors.LookUpEdit()
        Me.TagBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit()
        Me.LookUpEdit3 = New DevExpress.XtraEditors.LookUpEdit()
        Me.VariantTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.BrandBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.ProductTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.CheckEdit4 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit3 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.IGSTTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SGSTTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CGSTTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CESSTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.CostTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit()
        Me.DiscountTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.HSNBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colHSN_Code = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TextEdit3 = New DevExpress.XtraEditors.MemoEdit()
        Me.DescriptionTextEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.TypeTextEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ExpireDateDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.GroupLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ItemGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MeasureTextEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.MeasurementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TypeTextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMeasure = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDescription = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForExpireDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForGroup = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForType1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIGST = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCGST = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSGST = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCESS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForCost = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDiscount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup10 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup11 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.DxValidationProvider2 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.ItemTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.ItemTableAdapter()
        Me.TblInventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HSNTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.HSNTableAdapter()
        Me.Item_GroupTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.Item_GroupTableAdapter()
        Me.TblInventoryTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.tblInventoryTableAdapter()
        Me.Product_TypeTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.Product_TypeTableAdapter()
        Me.BrandTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.BrandTableAdapter()
        Me.TagTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.TagTableAdapter()
        Me.Variant_TypeTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.Variant_TypeTableAdapter()
        Me.TblOfferTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.tblOfferTableAdapter()
        Me.MeasurementTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.MeasurementTableAdapter()
        Me.StateTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.StateTableAdapter()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.DrateNex_OfficeDataSet1 = New JalteNix.DrateNex_OfficeDataSet()
        Me.DxValidationProvider3 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataLayoutControl1.SuspendLayout()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblOfferBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TagBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VariantTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrandBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IGSTTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SGSTTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CGSTTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CESSTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSNBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescriptionTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypeTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpireDateDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpireDateDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeasureTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MeasurementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypeTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForMeasure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForExpireDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForType1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForIGST, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForCGST, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForSGST, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForCESS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblInventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit11)
        Me.DataLayoutControl1.Controls.Add(Me.LookUpEdit5)
        Me.DataLayoutControl1.Controls.Add(Me.PictureEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.CheckEdit6)
        Me.DataLayoutControl1.Controls.Add(Me.CheckEdit5)
        Me.DataLayoutControl1.Controls.Add(Me.LookUpEdit4)
        Me.DataLayoutControl1.Controls.Add(Me.RadioGroup1)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit10)
        Me.DataLayoutControl1.Controls.Add(Me.LookUpEdit3)
        Me.DataLayoutControl1.Controls.Add(Me.LookUpEdit2)
        Me.DataLayoutControl1.Controls.Add(Me.LookUpEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit9)
        Me.DataLayoutControl1.Controls.Add(Me.LabelControl1)
        Me.DataLayoutControl1.Controls.Add(Me.ComboBoxEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.SpinEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.CheckEdit4)
        Me.DataLayoutControl1.Controls.Add(Me.CheckEdit3)
        Me.DataLayoutControl1.Controls.Add(Me.CheckEdit2)
        Me.DataLayoutControl1.Controls.Add(Me.CheckEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.IGSTTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SGSTTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CGSTTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CESSTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit4)
        Me.DataLayoutControl1.Controls.Add(Me.CostTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit5)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit6)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit7)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit8)
        Me.DataLayoutControl1.Controls.Add(Me.DiscountTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit2)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit3)
        Me.DataLayoutControl1.Controls.Add(Me.DescriptionTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TypeTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ExpireDateDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.GroupLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MeasureTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TypeTextEdit1)
        Me.DataLayoutControl1.DataSource = Me.ItemBindingSource
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataLayoutControl1.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem26})
        Me.DataLayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.DataLayoutControl1.Size = New System.Drawing.Size(396, 510)
        Me.DataLayoutControl1.TabIndex = 0
        Me.DataLayoutControl1.Text = "DataLayoutControl1"
        '
        'TextEdit11
        '
        Me.TextEdit11.Location = New System.Drawing.Point(124, 168)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Mask.EditMask = "f"
        Me.TextEdit11.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit11.Size = New System.Drawing.Size(164, 20)
        Me.TextEdit11.StyleController = Me.DataLayoutControl1
        Me.TextEdit11.TabIndex = 44
        '
        'LookUpEdit5
        '
        Me.LookUpEdit5.Location = New System.Drawing.Point(135, 429)
        Me.LookUpEdit5.Name = "LookUpEdit5"
        Me.LookUpEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LookUpEdit5.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.LookUpEdit5.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit5.Properties.DataSource = Me.TblOfferBindingSource
        Me.LookUpEdit5.Properties.DisplayMember = "Name"
        Me.LookUpEdit5.Properties.ValueMember = "id"
        Me.LookUpEdit5.Size = New System.Drawing.Size(225, 20)
        Me.LookUpEdit5.StyleController = Me.DataLayoutControl1
        Me.LookUpEdit5.TabIndex = 46
        '
        'TblOfferBindingSource
        '
        Me.TblOfferBindingSource.DataMember = "tblOffer"
        Me.TblOfferBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Image", True))
        Me.PictureEdit1.Location = New System.Drawing.Point(135, 453)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PictureEdit1.Properties.Appearance.Options.UseFont = True
        Me.PictureEdit1.Properties.NullText = "250 X 250"
        Me.PictureEdit1.Properties.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.ByteArray
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.[Auto]
        Me.PictureEdit1.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit1.Size = New System.Drawing.Size(225, 21)
        Me.PictureEdit1.StyleController = Me.DataLayoutControl1
        Me.PictureEdit1.TabIndex = 45
        '
        'ItemBindingSource
        '
        Me.ItemBindingSource.DataMember = "Item"
        Me.ItemBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'CheckEdit6
        '
        Me.CheckEdit6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "AskWeight", True))
        Me.CheckEdit6.Location = New System.Drawing.Point(34, 145)
        Me.CheckEdit6.Name = "CheckEdit6"
        Me.CheckEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CheckEdit6.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit6.Properties.Caption = "Ask Weight/Auto?"
        Me.CheckEdit6.Size = New System.Drawing.Size(338, 19)
        Me.CheckEdit6.StyleController = Me.DataLayoutControl1
        Me.CheckEdit6.TabIndex = 43
        '
        'CheckEdit5
        '
        Me.CheckEdit5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "RateEditable", True))
        Me.CheckEdit5.Location = New System.Drawing.Point(34, 122)
        Me.CheckEdit5.Name = "CheckEdit5"
        Me.CheckEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CheckEdit5.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit5.Properties.Caption = "Ask Price?"
        Me.CheckEdit5.Size = New System.Drawing.Size(338, 19)
        Me.CheckEdit5.StyleController = Me.DataLayoutControl1
        Me.CheckEdit5.TabIndex = 42
        '
        'LookUpEdit4
        '
        Me.LookUpEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Tag", True))
        Me.LookUpEdit4.Location = New System.Drawing.Point(135, 247)
        Me.LookUpEdit4.Name = "LookUpEdit4"
        Me.LookUpEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LookUpEdit4.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.LookUpEdit4.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.LookUpEdit4.Properties.DataSource = Me.TagBindingSource
        Me.LookUpEdit4.Properties.DisplayMember = "Name"
        Me.LookUpEdit4.Properties.ValueMember = "id"
        Me.LookUpEdit4.Size = New System.Drawing.Size(225, 20)
        Me.LookUpEdit4.StyleController = Me.DataLayoutControl1
        Me.LookUpEdit4.TabIndex = 40
        '
        'TagBindingSource
        '
        Me.TagBindingSource.DataMember = "Tag"
        Me.TagBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'RadioGroup1
        '
        Me.RadioGroup1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Status", True))
        Me.RadioGroup1.Location = New System.Drawing.Point(123, 95)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RadioGroup1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RadioGroup1.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroup1.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Active"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Deactive")})
        Me.RadioGroup1.Properties.ItemsLayout = DevExpress.XtraEditors.RadioGroupItemsLayout.Flow
        Me.RadioGroup1.Size = New System.Drawing.Size(249, 23)
        Me.RadioGroup1.StyleController = Me.DataLayoutControl1
        Me.RadioGroup1.TabIndex = 33
        '
        'TextEdit10
        '
        Me.TextEdit10.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Variant Name", True))
        Me.TextEdit10.Location = New System.Drawing.Point(135, 338)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit10.Properties.Appearance.Options.UseFont = True
        Me.TextEdit10.Size = New System.Drawing.Size(225, 20)
        Me.TextEdit10.StyleController = Me.DataLayoutControl1
        Me.TextEdit10.TabIndex = 39
        '
        'LookUpEdit3
        '
        Me.LookUpEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Variant Type", True))
        Me.LookUpEdit3.Location = New System.Drawing.Point(135, 314)
        Me.LookUpEdit3.Name = "LookUpEdit3"
        Me.LookUpEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LookUpEdit3.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.LookUpEdit3.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Type", "Type", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit3.Properties.DataSource = Me.VariantTypeBindingSource
        Me.LookUpEdit3.Properties.DisplayMember = "Type"
        Me.LookUpEdit3.Properties.ValueMember = "id"
        Me.LookUpEdit3.Size = New System.Drawing.Size(225, 20)
        Me.LookUpEdit3.StyleController = Me.DataLayoutControl1
        Me.LookUpEdit3.TabIndex = 38
        '
        'VariantTypeBindingSource
        '
        Me.VariantTypeBindingSource.DataMember = "Variant Type"
        Me.VariantTypeBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'LookUpEdit2
        '
        Me.LookUpEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Brand", True))
        Me.LookUpEdit2.Location = New System.Drawing.Point(135, 223)
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LookUpEdit2.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name", 37, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit2.Properties.DataSource = Me.BrandBindingSource
        Me.LookUpEdit2.Properties.DisplayMember = "Name"
        Me.LookUpEdit2.Properties.ValueMember = "id"
        Me.LookUpEdit2.Size = New System.Drawing.Size(225, 20)
        Me.LookUpEdit2.StyleController = Me.DataLayoutControl1
        Me.LookUpEdit2.TabIndex = 37
        '
        'BrandBindingSource
        '
        Me.BrandBindingSource.DataMember = "Brand"
        Me.BrandBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Product Type", True))
        Me.LookUpEdit1.Location = New System.Drawing.Point(135, 199)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LookUpEdit1.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name", 37, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit1.Properties.DataSource = Me.ProductTypeBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "Name"
        Me.LookUpEdit1.Properties.ValueMember = "id"
        Me.LookUpEdit1.Size = New System.Drawing.Size(225, 20)
        Me.LookUpEdit1.StyleController = Me.DataLayoutControl1
        Me.LookUpEdit1.TabIndex = 36
        '
        'ProductTypeBindingSource
        '
        Me.ProductTypeBindingSource.DataMember = "Product Type"
        Me.ProductTypeBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'TextEdit9
        '
        Me.TextEdit9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Find Key", True))
        Me.TextEdit9.Location = New System.Drawing.Point(135, 405)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Size = New System.Drawing.Size(225, 20)
        Me.TextEdit9.StyleController = Me.DataLayoutControl1
        Me.TextEdit9.TabIndex = 35
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Image = My.Resources.Resources.Shopping_Bag_32px
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseImage = True
        Me.LabelControl1.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(117, 36)
        Me.LabelControl1.StyleController = Me.DataLayoutControl1
        Me.LabelControl1.TabIndex = 29
        Me.LabelControl1.Text = "New Item"
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.EditValue = "In Stock"
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(259, 148)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ComboBoxEdit1.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {"In Stock", "Out Of Stock"})
        Me.ComboBoxEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(101, 20)
        Me.ComboBoxEdit1.StyleController = Me.DataLayoutControl1
        Me.ComboBoxEdit1.TabIndex = 26
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.ComboBoxEdit1, ConditionValidationRule7)
        '
        'SpinEdit1
        '
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit1.Location = New System.Drawing.Point(135, 148)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SpinEdit1.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit1.Properties.Mask.EditMask = "n2"
        Me.SpinEdit1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.SpinEdit1.Size = New System.Drawing.Size(120, 20)
        Me.SpinEdit1.StyleController = Me.DataLayoutControl1
        Me.SpinEdit1.TabIndex = 25
        '
        'CheckEdit4
        '
        Me.CheckEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Send SMS On Low Stock", True))
        Me.CheckEdit4.Location = New System.Drawing.Point(157, 223)
        Me.CheckEdit4.Name = "CheckEdit4"
        Me.CheckEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CheckEdit4.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit4.Properties.Caption = "Send SMS On low stock"
        Me.CheckEdit4.Size = New System.Drawing.Size(203, 19)
        Me.CheckEdit4.StyleController = Me.DataLayoutControl1
        Me.CheckEdit4.TabIndex = 24
        '
        'CheckEdit3
        '
        Me.CheckEdit3.EditValue = True
        Me.CheckEdit3.Location = New System.Drawing.Point(24, 95)
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CheckEdit3.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit3.Properties.Caption = "Add Into Inventory"
        Me.CheckEdit3.Size = New System.Drawing.Size(157, 19)
        Me.CheckEdit3.StyleController = Me.DataLayoutControl1
        Me.CheckEdit3.TabIndex = 23
        '
        'CheckEdit2
        '
        Me.CheckEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Purchase Include Tax", True))
        Me.CheckEdit2.Enabled = False
        Me.CheckEdit2.Location = New System.Drawing.Point(264, 119)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CheckEdit2.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit2.Properties.Caption = "Include Tax"
        Me.CheckEdit2.Size = New System.Drawing.Size(108, 19)
        Me.CheckEdit2.StyleController = Me.DataLayoutControl1
        Me.CheckEdit2.TabIndex = 22
        '
        'CheckEdit1
        '
        Me.CheckEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Sell Include Tax", True))
        Me.CheckEdit1.Enabled = False
        Me.CheckEdit1.Location = New System.Drawing.Point(264, 143)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.Caption = "Include Tax"
        Me.CheckEdit1.Size = New System.Drawing.Size(108, 19)
        Me.CheckEdit1.StyleController = Me.DataLayoutControl1
        Me.CheckEdit1.TabIndex = 21
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Item Name", True))
        Me.TextEdit1.Location = New System.Drawing.Point(123, 95)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.NullValuePrompt = "eg: Hanuman Idol"
        Me.TextEdit1.Properties.NullValuePromptShowForEmptyValue = True
        Me.TextEdit1.Size = New System.Drawing.Size(249, 20)
        Me.TextEdit1.StyleController = Me.DataLayoutControl1
        Me.TextEdit1.TabIndex = 4
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.TextEdit1, ConditionValidationRule1)
        '
        'IGSTTextEdit
        '
        Me.IGSTTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "IGST", True))
        Me.IGSTTextEdit.Location = New System.Drawing.Point(123, 442)
        Me.IGSTTextEdit.Name = "IGSTTextEdit"
        Me.IGSTTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.IGSTTextEdit.Properties.Appearance.Options.UseFont = True
        Me.IGSTTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.IGSTTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.IGSTTextEdit.Properties.Mask.EditMask = "F"
        Me.IGSTTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.IGSTTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.IGSTTextEdit.Size = New System.Drawing.Size(115, 20)
        Me.IGSTTextEdit.StyleController = Me.DataLayoutControl1
        Me.IGSTTextEdit.TabIndex = 8
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.IGSTTextEdit, ConditionValidationRule2)
        '
        'SGSTTextEdit
        '
        Me.SGSTTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "SGST", True))
        Me.SGSTTextEdit.Location = New System.Drawing.Point(297, 442)
        Me.SGSTTextEdit.Name = "SGSTTextEdit"
        Me.SGSTTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SGSTTextEdit.Properties.Appearance.Options.UseFont = True
        Me.SGSTTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.SGSTTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SGSTTextEdit.Properties.Mask.EditMask = "F"
        Me.SGSTTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.SGSTTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.SGSTTextEdit.Size = New System.Drawing.Size(75, 20)
        Me.SGSTTextEdit.StyleController = Me.DataLayoutControl1
        Me.SGSTTextEdit.TabIndex = 9
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.SGSTTextEdit, ConditionValidationRule3)
        '
        'CGSTTextEdit
        '
        Me.CGSTTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "CGST", True))
        Me.CGSTTextEdit.Location = New System.Drawing.Point(123, 466)
        Me.CGSTTextEdit.Name = "CGSTTextEdit"
        Me.CGSTTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CGSTTextEdit.Properties.Appearance.Options.UseFont = True
        Me.CGSTTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.CGSTTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CGSTTextEdit.Properties.Mask.EditMask = "F"
        Me.CGSTTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.CGSTTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CGSTTextEdit.Size = New System.Drawing.Size(115, 20)
        Me.CGSTTextEdit.StyleController = Me.DataLayoutControl1
        Me.CGSTTextEdit.TabIndex = 10
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.CGSTTextEdit, ConditionValidationRule4)
        '
        'CESSTextEdit
        '
        Me.CESSTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "CESS", True))
        Me.CESSTextEdit.Location = New System.Drawing.Point(295, 466)
        Me.CESSTextEdit.Name = "CESSTextEdit"
        Me.CESSTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CESSTextEdit.Properties.Appearance.Options.UseFont = True
        Me.CESSTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.CESSTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CESSTextEdit.Properties.Mask.EditMask = "F"
        Me.CESSTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.CESSTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CESSTextEdit.Size = New System.Drawing.Size(77, 20)
        Me.CESSTextEdit.StyleController = Me.DataLayoutControl1
        Me.CESSTextEdit.TabIndex = 11
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.CESSTextEdit, ConditionValidationRule5)
        '
        'TextEdit4
        '
        Me.TextEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "SKU/Barcode", True))
        Me.TextEdit4.Location = New System.Drawing.Point(123, 167)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Size = New System.Drawing.Size(249, 20)
        Me.TextEdit4.StyleController = Me.DataLayoutControl1
        Me.TextEdit4.TabIndex = 12
        '
        'CostTextEdit
        '
        Me.CostTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Cost", True))
        Me.CostTextEdit.Location = New System.Drawing.Point(123, 95)
        Me.CostTextEdit.Name = "CostTextEdit"
        Me.CostTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CostTextEdit.Properties.Appearance.Options.UseFont = True
        Me.CostTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.CostTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CostTextEdit.Properties.Mask.EditMask = "F"
        Me.CostTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.CostTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CostTextEdit.Size = New System.Drawing.Size(249, 20)
        Me.CostTextEdit.StyleController = Me.DataLayoutControl1
        Me.CostTextEdit.TabIndex = 13
        '
        'TextEdit5
        '
        Me.TextEdit5.Location = New System.Drawing.Point(135, 172)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit5.Properties.Appearance.Options.UseFont = True
        Me.TextEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit5.Properties.Mask.EditMask = "N0"
        Me.TextEdit5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit5.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit5.Properties.NullText = "0"
        Me.TextEdit5.Size = New System.Drawing.Size(225, 20)
        Me.TextEdit5.StyleController = Me.DataLayoutControl1
        Me.TextEdit5.TabIndex = 14
        '
        'TextEdit6
        '
        Me.TextEdit6.Location = New System.Drawing.Point(135, 196)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit6.Properties.Mask.EditMask = "N0"
        Me.TextEdit6.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit6.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit6.Properties.NullText = "0"
        Me.TextEdit6.Size = New System.Drawing.Size(225, 20)
        Me.TextEdit6.StyleController = Me.DataLayoutControl1
        Me.TextEdit6.TabIndex = 15
        '
        'TextEdit7
        '
        Me.TextEdit7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Selling Price", True))
        Me.TextEdit7.Location = New System.Drawing.Point(123, 143)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit7.Properties.Appearance.Options.UseFont = True
        Me.TextEdit7.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit7.Properties.Mask.EditMask = "F"
        Me.TextEdit7.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit7.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit7.Size = New System.Drawing.Size(137, 20)
        Me.TextEdit7.StyleController = Me.DataLayoutControl1
        Me.TextEdit7.TabIndex = 16
        '
        'TextEdit8
        '
        Me.TextEdit8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Purchase Price", True))
        Me.TextEdit8.Location = New System.Drawing.Point(123, 119)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit8.Properties.Appearance.Options.UseFont = True
        Me.TextEdit8.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit8.Properties.Mask.EditMask = "F"
        Me.TextEdit8.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit8.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit8.Size = New System.Drawing.Size(137, 20)
        Me.TextEdit8.StyleController = Me.DataLayoutControl1
        Me.TextEdit8.TabIndex = 17
        '
        'DiscountTextEdit
        '
        Me.DiscountTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Discount", True))
        Me.DiscountTextEdit.Location = New System.Drawing.Point(123, 167)
        Me.DiscountTextEdit.Name = "DiscountTextEdit"
        Me.DiscountTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DiscountTextEdit.Properties.Appearance.Options.UseFont = True
        Me.DiscountTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.DiscountTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DiscountTextEdit.Properties.Mask.EditMask = "F"
        Me.DiscountTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.DiscountTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.DiscountTextEdit.Size = New System.Drawing.Size(249, 20)
        Me.DiscountTextEdit.StyleController = Me.DataLayoutControl1
        Me.DiscountTextEdit.TabIndex = 19
        '
        'TextEdit2
        '
        Me.TextEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "HSN/SAC", True))
        Me.TextEdit2.Location = New System.Drawing.Point(123, 95)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.AllowMouseWheel = False
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "add", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.TextEdit2.Properties.DataSource = Me.HSNBindingSource
        Me.TextEdit2.Properties.DisplayMember = "HSN_Code"
        Me.TextEdit2.Properties.NullText = ""
        Me.TextEdit2.Properties.ValueMember = "HSN_Code"
        Me.TextEdit2.Properties.View = Me.SearchLookUpEdit1View
        Me.TextEdit2.Size = New System.Drawing.Size(249, 20)
        Me.TextEdit2.StyleController = Me.DataLayoutControl1
        Me.TextEdit2.TabIndex = 6
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.TextEdit2, ConditionValidationRule6)
        '
        'HSNBindingSource
        '
        Me.HSNBindingSource.DataMember = "HSN"
        Me.HSNBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colHSN_Code, Me.colDescription})
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[True]
        Me.SearchLookUpEdit1View.OptionsBehavior.Editable = False
        Me.SearchLookUpEdit1View.OptionsDetail.AutoZoomDetail = True
        Me.SearchLookUpEdit1View.OptionsDetail.EnableMasterViewMode = False
        Me.SearchLookUpEdit1View.OptionsFind.AlwaysVisible = True
        Me.SearchLookUpEdit1View.OptionsFind.ShowClearButton = False
        Me.SearchLookUpEdit1View.OptionsFind.ShowCloseButton = False
        Me.SearchLookUpEdit1View.OptionsFind.ShowFindButton = False
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        Me.SearchLookUpEdit1View.OptionsView.ShowDetailButtons = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        Me.SearchLookUpEdit1View.OptionsView.ShowIndicator = False
        '
        'colHSN_Code
        '
        Me.colHSN_Code.FieldName = "HSN_Code"
        Me.colHSN_Code.Name = "colHSN_Code"
        Me.colHSN_Code.Visible = True
        Me.colHSN_Code.VisibleIndex = 0
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 1
        '
        'TextEdit3
        '
        Me.TextEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "HSN/SAC Detail", True))
        Me.TextEdit3.Location = New System.Drawing.Point(123, 119)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Size = New System.Drawing.Size(249, 319)
        Me.TextEdit3.StyleController = Me.DataLayoutControl1
        Me.TextEdit3.TabIndex = 7
        '
        'DescriptionTextEdit
        '
        Me.DescriptionTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Description", True))
        Me.DescriptionTextEdit.Location = New System.Drawing.Point(123, 215)
        Me.DescriptionTextEdit.Name = "DescriptionTextEdit"
        Me.DescriptionTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DescriptionTextEdit.Properties.Appearance.Options.UseFont = True
        Me.DescriptionTextEdit.Size = New System.Drawing.Size(249, 223)
        Me.DescriptionTextEdit.StyleController = Me.DataLayoutControl1
        Me.DescriptionTextEdit.TabIndex = 20
        '
        'TypeTextEdit
        '
        Me.TypeTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Type", True))
        Me.TypeTextEdit.Location = New System.Drawing.Point(123, 143)
        Me.TypeTextEdit.Name = "TypeTextEdit"
        Me.TypeTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TypeTextEdit.Properties.Appearance.Options.UseFont = True
        Me.TypeTextEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TypeTextEdit.Properties.Items.AddRange(New Object() {"Goods", "Service"})
        Me.TypeTextEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TypeTextEdit.Size = New System.Drawing.Size(249, 20)
        Me.TypeTextEdit.StyleController = Me.DataLayoutControl1
        Me.TypeTextEdit.TabIndex = 5
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.TypeTextEdit, ConditionValidationRule8)
        '
        'ExpireDateDateEdit
        '
        Me.ExpireDateDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "ExpireDate", True))
        Me.ExpireDateDateEdit.EditValue = Nothing
        Me.ExpireDateDateEdit.Location = New System.Drawing.Point(123, 442)
        Me.ExpireDateDateEdit.Name = "ExpireDateDateEdit"
        Me.ExpireDateDateEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ExpireDateDateEdit.Properties.Appearance.Options.UseFont = True
        Me.ExpireDateDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ExpireDateDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ExpireDateDateEdit.Size = New System.Drawing.Size(249, 20)
        Me.ExpireDateDateEdit.StyleController = Me.DataLayoutControl1
        Me.ExpireDateDateEdit.TabIndex = 27
        '
        'GroupLookUpEdit
        '
        Me.GroupLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Group", True))
        Me.GroupLookUpEdit.Location = New System.Drawing.Point(123, 466)
        Me.GroupLookUpEdit.Name = "GroupLookUpEdit"
        Me.GroupLookUpEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GroupLookUpEdit.Properties.Appearance.Options.UseFont = True
        Me.GroupLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.GroupLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Group Name", "Group Name", 69, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.GroupLookUpEdit.Properties.DataSource = Me.ItemGroupBindingSource
        Me.GroupLookUpEdit.Properties.DisplayMember = "Group Name"
        Me.GroupLookUpEdit.Properties.NullText = ""
        Me.GroupLookUpEdit.Properties.ValueMember = "id"
        Me.GroupLookUpEdit.Size = New System.Drawing.Size(249, 20)
        Me.GroupLookUpEdit.StyleController = Me.DataLayoutControl1
        Me.GroupLookUpEdit.TabIndex = 28
        '
        'ItemGroupBindingSource
        '
        Me.ItemGroupBindingSource.DataMember = "Item Group"
        Me.ItemGroupBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'MeasureTextEdit
        '
        Me.MeasureTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Measure", True))
        Me.MeasureTextEdit.Location = New System.Drawing.Point(123, 191)
        Me.MeasureTextEdit.Name = "MeasureTextEdit"
        Me.MeasureTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MeasureTextEdit.Properties.Appearance.Options.UseFont = True
        Me.MeasureTextEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.MeasureTextEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name", 37, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.MeasureTextEdit.Properties.DataSource = Me.MeasurementBindingSource
        Me.MeasureTextEdit.Properties.DisplayMember = "Name"
        Me.MeasureTextEdit.Properties.NullText = ""
        Me.MeasureTextEdit.Properties.NullValuePrompt = "eg: Pice"
        Me.MeasureTextEdit.Properties.NullValuePromptShowForEmptyValue = True
        Me.MeasureTextEdit.Properties.ValueMember = "Value"
        Me.MeasureTextEdit.Size = New System.Drawing.Size(249, 20)
        Me.MeasureTextEdit.StyleController = Me.DataLayoutControl1
        Me.MeasureTextEdit.TabIndex = 18
        '
        'MeasurementBindingSource
        '
        Me.MeasurementBindingSource.DataMember = "Measurement"
        Me.MeasurementBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'TypeTextEdit1
        '
        Me.TypeTextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "GujaratiName", True))
        Me.TypeTextEdit1.Location = New System.Drawing.Point(123, 119)
        Me.TypeTextEdit1.Name = "TypeTextEdit1"
        Me.TypeTextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TypeTextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TypeTextEdit1.Size = New System.Drawing.Size(249, 20)
        Me.TypeTextEdit1.StyleController = Me.DataLayoutControl1
        Me.TypeTextEdit1.TabIndex = 5
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.TextEdit11
        Me.LayoutControlItem26.Location = New System.Drawing.Point(0, 73)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.Padding = New DevExpress.XtraLayout.Utils.Padding(13, 2, 2, 2)
        Me.LayoutControlItem26.Size = New System.Drawing.Size(268, 24)
        Me.LayoutControlItem26.Text = "Weight"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(86, 13)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(396, 510)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AllowDrawBackground = False
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.TabbedControlGroup1, Me.LayoutControlItem16})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "autoGeneratedGroup0"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(376, 490)
        '
        'TabbedControlGroup1
        '
        Me.TabbedControlGroup1.AppearanceTabPage.Header.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabbedControlGroup1.AppearanceTabPage.Header.Options.UseFont = True
        Me.TabbedControlGroup1.Location = New System.Drawing.Point(0, 48)
        Me.TabbedControlGroup1.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup1.SelectedTabPage = Me.LayoutControlGroup7
        Me.TabbedControlGroup1.SelectedTabPageIndex = 4
        Me.TabbedControlGroup1.Size = New System.Drawing.Size(376, 442)
        Me.TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup4, Me.LayoutControlGroup3, Me.LayoutControlGroup5, Me.LayoutControlGroup6, Me.LayoutControlGroup7})
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForType, Me.LayoutControlItem1, Me.LayoutControlItem4, Me.ItemForMeasure, Me.ItemForDescription, Me.ItemForExpireDate, Me.ItemForGroup, Me.ItemForType1})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(352, 395)
        Me.LayoutControlGroup4.Text = "Detail"
        '
        'ItemForType
        '
        Me.ItemForType.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForType.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForType.Control = Me.TypeTextEdit
        Me.ItemForType.Location = New System.Drawing.Point(0, 48)
        Me.ItemForType.Name = "ItemForType"
        Me.ItemForType.Size = New System.Drawing.Size(352, 24)
        Me.ItemForType.Text = "Type"
        Me.ItemForType.TextSize = New System.Drawing.Size(96, 14)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem1.Control = Me.TextEdit1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "ItemForItem Name"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(352, 24)
        Me.LayoutControlItem1.Text = "Item Name"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(96, 14)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem4.Control = Me.TextEdit4
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem4.Name = "ItemForSKU/Barcode"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(352, 24)
        Me.LayoutControlItem4.Text = "BarCode"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(96, 14)
        '
        'ItemForMeasure
        '
        Me.ItemForMeasure.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForMeasure.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForMeasure.Control = Me.MeasureTextEdit
        Me.ItemForMeasure.Location = New System.Drawing.Point(0, 96)
        Me.ItemForMeasure.Name = "ItemForMeasure"
        Me.ItemForMeasure.Size = New System.Drawing.Size(352, 24)
        Me.ItemForMeasure.Text = "Measure"
        Me.ItemForMeasure.TextSize = New System.Drawing.Size(96, 14)
        '
        'ItemForDescription
        '
        Me.ItemForDescription.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForDescription.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForDescription.AppearanceItemCaption.Options.UseTextOptions = True
        Me.ItemForDescription.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.ItemForDescription.Control = Me.DescriptionTextEdit
        Me.ItemForDescription.Location = New System.Drawing.Point(0, 120)
        Me.ItemForDescription.MinSize = New System.Drawing.Size(103, 55)
        Me.ItemForDescription.Name = "ItemForDescription"
        Me.ItemForDescription.Size = New System.Drawing.Size(352, 227)
        Me.ItemForDescription.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.ItemForDescription.Text = "Description"
        Me.ItemForDescription.TextSize = New System.Drawing.Size(96, 14)
        '
        'ItemForExpireDate
        '
        Me.ItemForExpireDate.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForExpireDate.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForExpireDate.Control = Me.ExpireDateDateEdit
        Me.ItemForExpireDate.Location = New System.Drawing.Point(0, 347)
        Me.ItemForExpireDate.Name = "ItemForExpireDate"
        Me.ItemForExpireDate.Size = New System.Drawing.Size(352, 24)
        Me.ItemForExpireDate.Text = "Expire Date"
        Me.ItemForExpireDate.TextSize = New System.Drawing.Size(96, 14)
        '
        'ItemForGroup
        '
        Me.ItemForGroup.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForGroup.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForGroup.Control = Me.GroupLookUpEdit
        Me.ItemForGroup.Location = New System.Drawing.Point(0, 371)
        Me.ItemForGroup.Name = "ItemForGroup"
        Me.ItemForGroup.Size = New System.Drawing.Size(352, 24)
        Me.ItemForGroup.Text = "Group"
        Me.ItemForGroup.TextSize = New System.Drawing.Size(96, 14)
        '
        'ItemForType1
        '
        Me.ItemForType1.Control = Me.TypeTextEdit1
        Me.ItemForType1.CustomizationFormText = "Extra Name"
        Me.ItemForType1.Location = New System.Drawing.Point(0, 24)
        Me.ItemForType1.Name = "ItemForType1"
        Me.ItemForType1.Size = New System.Drawing.Size(352, 24)
        Me.ItemForType1.Text = "Extra Name"
        Me.ItemForType1.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem3, Me.ItemForIGST, Me.ItemForCGST, Me.ItemForSGST, Me.ItemForCESS})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(352, 395)
        Me.LayoutControlGroup3.Text = "Tax"
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItem2.Control = Me.TextEdit3
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(352, 323)
        Me.LayoutControlItem2.Text = "HSN/SAC Detail"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(96, 14)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.Control = Me.TextEdit2
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(352, 24)
        Me.LayoutControlItem3.Text = "HSN/SAC"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(96, 14)
        '
        'ItemForIGST
        '
        Me.ItemForIGST.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForIGST.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForIGST.Control = Me.IGSTTextEdit
        Me.ItemForIGST.Location = New System.Drawing.Point(0, 347)
        Me.ItemForIGST.Name = "ItemForIGST"
        Me.ItemForIGST.Size = New System.Drawing.Size(218, 24)
        Me.ItemForIGST.Text = "IGST"
        Me.ItemForIGST.TextSize = New System.Drawing.Size(96, 14)
        '
        'ItemForCGST
        '
        Me.ItemForCGST.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForCGST.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForCGST.Control = Me.CGSTTextEdit
        Me.ItemForCGST.Location = New System.Drawing.Point(0, 371)
        Me.ItemForCGST.Name = "ItemForCGST"
        Me.ItemForCGST.Size = New System.Drawing.Size(218, 24)
        Me.ItemForCGST.Text = "CGST"
        Me.ItemForCGST.TextSize = New System.Drawing.Size(96, 14)
        '
        'ItemForSGST
        '
        Me.ItemForSGST.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForSGST.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForSGST.Control = Me.SGSTTextEdit
        Me.ItemForSGST.Location = New System.Drawing.Point(218, 347)
        Me.ItemForSGST.Name = "ItemForSGST"
        Me.ItemForSGST.Size = New System.Drawing.Size(134, 24)
        Me.ItemForSGST.Text = "     SGST"
        Me.ItemForSGST.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.ItemForSGST.TextSize = New System.Drawing.Size(50, 14)
        Me.ItemForSGST.TextToControlDistance = 5
        '
        'ItemForCESS
        '
        Me.ItemForCESS.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForCESS.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForCESS.Control = Me.CESSTextEdit
        Me.ItemForCESS.Location = New System.Drawing.Point(218, 371)
        Me.ItemForCESS.Name = "ItemForCESS"
        Me.ItemForCESS.Size = New System.Drawing.Size(134, 24)
        Me.ItemForCESS.Text = "     CESS"
        Me.ItemForCESS.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.ItemForCESS.TextSize = New System.Drawing.Size(48, 14)
        Me.ItemForCESS.TextToControlDistance = 5
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11, Me.EmptySpaceItem1, Me.LayoutControlGroup8})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(352, 395)
        Me.LayoutControlGroup5.Text = "Inventory"
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.CheckEdit3
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(161, 23)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(161, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(191, 23)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup8
        '
        Me.LayoutControlGroup8.ExpandButtonVisible = True
        Me.LayoutControlGroup8.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem12, Me.EmptySpaceItem2, Me.LayoutControlItem13, Me.LayoutControlItem14})
        Me.LayoutControlGroup8.Location = New System.Drawing.Point(0, 23)
        Me.LayoutControlGroup8.Name = "LayoutControlGroup8"
        Me.LayoutControlGroup8.Size = New System.Drawing.Size(352, 372)
        Me.LayoutControlGroup8.Text = "Manage"
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem5.Control = Me.TextEdit5
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem5.Name = "ItemForLow Stock Alert"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(328, 24)
        Me.LayoutControlItem5.Text = "Warn Quantity"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(96, 14)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem6.Control = Me.TextEdit6
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem6.Name = "ItemForGet Order On Alert"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(328, 24)
        Me.LayoutControlItem6.Text = "ReOrder Quantity"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(96, 14)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem12.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem12.Control = Me.CheckEdit4
        Me.LayoutControlItem12.Location = New System.Drawing.Point(121, 72)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 2)
        Me.LayoutControlItem12.Size = New System.Drawing.Size(207, 258)
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmptySpaceItem2.AppearanceItemCaption.Options.UseFont = True
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 72)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(121, 258)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem13.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem13.Control = Me.SpinEdit1
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(223, 24)
        Me.LayoutControlItem13.Text = "Quantity"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(96, 14)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.ComboBoxEdit1
        Me.LayoutControlItem14.Location = New System.Drawing.Point(223, 0)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(105, 24)
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlGroup6
        '
        Me.LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForCost, Me.LayoutControlItem7, Me.ItemForDiscount, Me.LayoutControlItem8, Me.LayoutControlItem10, Me.LayoutControlItem9})
        Me.LayoutControlGroup6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup6.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup6.Size = New System.Drawing.Size(352, 395)
        Me.LayoutControlGroup6.Text = "Transiction"
        '
        'ItemForCost
        '
        Me.ItemForCost.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForCost.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForCost.Control = Me.CostTextEdit
        Me.ItemForCost.Location = New System.Drawing.Point(0, 0)
        Me.ItemForCost.Name = "ItemForCost"
        Me.ItemForCost.Size = New System.Drawing.Size(352, 24)
        Me.ItemForCost.Text = "Cost"
        Me.ItemForCost.TextSize = New System.Drawing.Size(96, 14)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem7.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem7.Control = Me.TextEdit7
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem7.Name = "ItemForSelling Price"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(240, 24)
        Me.LayoutControlItem7.Text = "Sales Price"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(96, 14)
        '
        'ItemForDiscount
        '
        Me.ItemForDiscount.AllowHtmlStringInCaption = True
        Me.ItemForDiscount.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForDiscount.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForDiscount.Control = Me.DiscountTextEdit
        Me.ItemForDiscount.Location = New System.Drawing.Point(0, 72)
        Me.ItemForDiscount.Name = "ItemForDiscount"
        Me.ItemForDiscount.Size = New System.Drawing.Size(352, 323)
        Me.ItemForDiscount.Text = "Discount <color=red>₹</color>"
        Me.ItemForDiscount.TextSize = New System.Drawing.Size(96, 14)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem8.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem8.Control = Me.TextEdit8
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem8.Name = "ItemForPurchase Price"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(240, 24)
        Me.LayoutControlItem8.Text = "Purchase Cost"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(96, 14)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.CheckEdit2
        Me.LayoutControlItem10.Location = New System.Drawing.Point(240, 24)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(112, 24)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.CheckEdit1
        Me.LayoutControlItem9.Location = New System.Drawing.Point(240, 48)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(112, 24)
        Me.LayoutControlItem9.Text = "."
        Me.LayoutControlItem9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlGroup7
        '
        Me.LayoutControlGroup7.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup9, Me.LayoutControlGroup10, Me.LayoutControlGroup11, Me.LayoutControlItem23, Me.LayoutControlItem18, Me.LayoutControlItem25})
        Me.LayoutControlGroup7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup7.Name = "LayoutControlGroup7"
        Me.LayoutControlGroup7.Size = New System.Drawing.Size(352, 395)
        Me.LayoutControlGroup7.Text = "POS"
        '
        'LayoutControlGroup9
        '
        Me.LayoutControlGroup9.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup9.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup9.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup9.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlGroup9.AppearanceTabPage.Header.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup9.AppearanceTabPage.Header.Options.UseFont = True
        Me.LayoutControlGroup9.AppearanceTabPage.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup9.AppearanceTabPage.HeaderActive.Options.UseFont = True
        Me.LayoutControlGroup9.AppearanceTabPage.HeaderDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup9.AppearanceTabPage.HeaderDisabled.Options.UseFont = True
        Me.LayoutControlGroup9.AppearanceTabPage.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup9.AppearanceTabPage.HeaderHotTracked.Options.UseFont = True
        Me.LayoutControlGroup9.AppearanceTabPage.PageClient.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup9.AppearanceTabPage.PageClient.Options.UseFont = True
        Me.LayoutControlGroup9.ExpandButtonVisible = True
        Me.LayoutControlGroup9.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem17, Me.LayoutControlItem19})
        Me.LayoutControlGroup9.Location = New System.Drawing.Point(0, 188)
        Me.LayoutControlGroup9.Name = "LayoutControlGroup9"
        Me.LayoutControlGroup9.Size = New System.Drawing.Size(352, 91)
        Me.LayoutControlGroup9.Text = "Variant"
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem17.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem17.Control = Me.TextEdit10
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(328, 24)
        Me.LayoutControlItem17.Text = "Name"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(96, 14)
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem19.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem19.Control = Me.LookUpEdit3
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(328, 24)
        Me.LayoutControlItem19.Text = "Variant Type"
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(96, 14)
        '
        'LayoutControlGroup10
        '
        Me.LayoutControlGroup10.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup10.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup10.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup10.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlGroup10.AppearanceTabPage.Header.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup10.AppearanceTabPage.Header.Options.UseFont = True
        Me.LayoutControlGroup10.AppearanceTabPage.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup10.AppearanceTabPage.HeaderActive.Options.UseFont = True
        Me.LayoutControlGroup10.AppearanceTabPage.HeaderDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup10.AppearanceTabPage.HeaderDisabled.Options.UseFont = True
        Me.LayoutControlGroup10.AppearanceTabPage.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup10.AppearanceTabPage.HeaderHotTracked.Options.UseFont = True
        Me.LayoutControlGroup10.AppearanceTabPage.PageClient.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup10.AppearanceTabPage.PageClient.Options.UseFont = True
        Me.LayoutControlGroup10.ExpandButtonVisible = True
        Me.LayoutControlGroup10.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem20, Me.LayoutControlItem21, Me.LayoutControlItem22})
        Me.LayoutControlGroup10.Location = New System.Drawing.Point(0, 73)
        Me.LayoutControlGroup10.Name = "LayoutControlGroup10"
        Me.LayoutControlGroup10.Size = New System.Drawing.Size(352, 115)
        Me.LayoutControlGroup10.Text = "Type"
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem20.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem20.Control = Me.LookUpEdit1
        Me.LayoutControlItem20.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(328, 24)
        Me.LayoutControlItem20.Text = "Category"
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(96, 14)
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem21.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem21.Control = Me.LookUpEdit2
        Me.LayoutControlItem21.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(328, 24)
        Me.LayoutControlItem21.Text = "Brand"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(96, 14)
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem22.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem22.Control = Me.LookUpEdit4
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(328, 24)
        Me.LayoutControlItem22.Text = "Tag"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(96, 14)
        '
        'LayoutControlGroup11
        '
        Me.LayoutControlGroup11.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup11.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup11.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup11.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlGroup11.AppearanceTabPage.Header.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup11.AppearanceTabPage.Header.Options.UseFont = True
        Me.LayoutControlGroup11.AppearanceTabPage.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup11.AppearanceTabPage.HeaderActive.Options.UseFont = True
        Me.LayoutControlGroup11.AppearanceTabPage.HeaderDisabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup11.AppearanceTabPage.HeaderDisabled.Options.UseFont = True
        Me.LayoutControlGroup11.AppearanceTabPage.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup11.AppearanceTabPage.HeaderHotTracked.Options.UseFont = True
        Me.LayoutControlGroup11.AppearanceTabPage.PageClient.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlGroup11.AppearanceTabPage.PageClient.Options.UseFont = True
        Me.LayoutControlGroup11.ExpandButtonVisible = True
        Me.LayoutControlGroup11.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem24, Me.LayoutControlItem15, Me.LayoutControlItem27})
        Me.LayoutControlGroup11.Location = New System.Drawing.Point(0, 279)
        Me.LayoutControlGroup11.Name = "LayoutControlGroup11"
        Me.LayoutControlGroup11.Size = New System.Drawing.Size(352, 116)
        Me.LayoutControlGroup11.Text = "Extra"
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem24.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem24.Control = Me.TextEdit9
        Me.LayoutControlItem24.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(328, 24)
        Me.LayoutControlItem24.Text = "Find Key"
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(96, 14)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem15.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem15.Control = Me.PictureEdit1
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem15.MaxSize = New System.Drawing.Size(0, 50)
        Me.LayoutControlItem15.MinSize = New System.Drawing.Size(113, 24)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(328, 25)
        Me.LayoutControlItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem15.Text = "Image"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(96, 14)
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem27.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem27.Control = Me.LookUpEdit5
        Me.LayoutControlItem27.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(328, 24)
        Me.LayoutControlItem27.Text = "Offer"
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(96, 14)
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem23.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem23.Control = Me.RadioGroup1
        Me.LayoutControlItem23.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem23.MaxSize = New System.Drawing.Size(0, 27)
        Me.LayoutControlItem23.MinSize = New System.Drawing.Size(159, 27)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(352, 27)
        Me.LayoutControlItem23.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem23.Text = "    Status"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(96, 14)
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem18.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem18.Control = Me.CheckEdit5
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 27)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Padding = New DevExpress.XtraLayout.Utils.Padding(12, 2, 2, 2)
        Me.LayoutControlItem18.Size = New System.Drawing.Size(352, 23)
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextVisible = False
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem25.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem25.Control = Me.CheckEdit6
        Me.LayoutControlItem25.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Padding = New DevExpress.XtraLayout.Utils.Padding(12, 2, 2, 2)
        Me.LayoutControlItem25.Size = New System.Drawing.Size(352, 23)
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem25.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.LabelControl1
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LayoutControlItem16.Size = New System.Drawing.Size(376, 48)
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.save__1_
        Me.SimpleButton1.Location = New System.Drawing.Point(321, 510)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(66, 27)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "Save"
        '
        'ItemTableAdapter
        '
        Me.ItemTableAdapter.ClearBeforeFill = True
        '
        'TblInventoryBindingSource
        '
        Me.TblInventoryBindingSource.DataMember = "tblInventory"
        Me.TblInventoryBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'HSNTableAdapter
        '
        Me.HSNTableAdapter.ClearBeforeFill = True
        '
        'Item_GroupTableAdapter
        '
        Me.Item_GroupTableAdapter.ClearBeforeFill = True
        '
        'TblInventoryTableAdapter
        '
        Me.TblInventoryTableAdapter.ClearBeforeFill = True
        '
        'Product_TypeTableAdapter
        '
        Me.Product_TypeTableAdapter.ClearBeforeFill = True
        '
        'BrandTableAdapter
        '
        Me.BrandTableAdapter.ClearBeforeFill = True
        '
        'TagTableAdapter
        '
        Me.TagTableAdapter.ClearBeforeFill = True
        '
        'Variant_TypeTableAdapter
        '
        Me.Variant_TypeTableAdapter.ClearBeforeFill = True
        '
        'TblOfferTableAdapter
        '
        Me.TblOfferTableAdapter.ClearBeforeFill = True
        '
        'MeasurementTableAdapter
        '
        Me.MeasurementTableAdapter.ClearBeforeFill = True
        '
        'StateTableAdapter
        '
        Me.StateTableAdapter.ClearBeforeFill = True
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Image = My.Resources.Resources.save__1_
        Me.SimpleButton2.Location = New System.Drawing.Point(228, 510)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(66, 27)
        Me.SimpleButton2.TabIndex = 2
        Me.SimpleButton2.Text = "Speak"
        Me.SimpleButton2.Visible = False
        '
        'DrateNex_OfficeDataSet1
        '
        Me.DrateNex_OfficeDataSet1.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Add_New_Item
        '
        Me.AcceptButton = Me.SimpleButton1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(396, 543)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.Controls.Add(Me.SimpleButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.KeyPreview = True
        Me.Name = "Add_New_Item"
        Me.Text = "  Add New Item"
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataLayoutControl1.ResumeLayout(False)
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblOfferBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VariantTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrandBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IGSTTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SGSTTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CGSTTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CESSTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSNBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescriptionTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypeTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpireDateDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpireDateDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeasureTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeasurementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypeTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForMeasure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForExpireDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForType1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForIGST, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForCGST, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForSGST, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForCESS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForDiscount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblInventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
