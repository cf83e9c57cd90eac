<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class itemdetails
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
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.ItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New JalteNix.DrateNex_OfficeDataSet()
        Me.TypeTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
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
        Me.MeasureTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DiscountTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DescriptionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit()
        Me.ExpireDateDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.GroupTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit3 = New DevExpress.XtraEditors.CheckEdit()
        Me.StatusCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit()
        Me.TagTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.BrandTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit12 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit13 = New DevExpress.XtraEditors.TextEdit()
        Me.ImagePictureEdit = New DevExpress.XtraEditors.PictureEdit()
        Me.TextEdit14 = New DevExpress.XtraEditors.TextEdit()
        Me.RateEditableCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.AskWeightCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.WeightTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMeasure = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDiscount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDescription = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForExpireDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForGroup = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForStatus = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTag = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBrand = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRateEditable = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAskWeight = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForWeight = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForImage = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCESS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSGST = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCGST = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCost = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIGST = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.ItemTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.ItemTableAdapter()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPage1 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.TabNavigationPage2 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.TextEdit18 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit17 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit16 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit15 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataLayoutControl1.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypeTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.MeasureTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescriptionTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpireDateDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpireDateDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TagTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrandTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagePictureEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RateEditableCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AskWeightCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WeightTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForMeasure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForExpireDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForTag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForBrand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForRateEditable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForAskWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForCESS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForSGST, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForCGST, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForIGST, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.TabNavigationPage1.SuspendLayout()
        Me.TabNavigationPage2.SuspendLayout()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.TypeTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit2)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit3)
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
        Me.DataLayoutControl1.Controls.Add(Me.MeasureTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DiscountTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DescriptionTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit9)
        Me.DataLayoutControl1.Controls.Add(Me.ExpireDateDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.GroupTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CheckEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.CheckEdit2)
        Me.DataLayoutControl1.Controls.Add(Me.CheckEdit3)
        Me.DataLayoutControl1.Controls.Add(Me.StatusCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit10)
        Me.DataLayoutControl1.Controls.Add(Me.TagTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.BrandTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit11)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit12)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit13)
        Me.DataLayoutControl1.Controls.Add(Me.ImagePictureEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit14)
        Me.DataLayoutControl1.Controls.Add(Me.RateEditableCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AskWeightCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.WeightTextEdit)
        Me.DataLayoutControl1.DataSource = Me.ItemBindingSource
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.DataLayoutControl1.Size = New System.Drawing.Size(329, 326)
        Me.DataLayoutControl1.TabIndex = 0
        Me.DataLayoutControl1.Text = "DataLayoutControl1"
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Item Name", True))
        Me.TextEdit1.Location = New System.Drawing.Point(199, 12)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(118, 20)
        Me.TextEdit1.StyleController = Me.DataLayoutControl1
        Me.TextEdit1.TabIndex = 4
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
        'TypeTextEdit
        '
        Me.TypeTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Type", True))
        Me.TypeTextEdit.Location = New System.Drawing.Point(106, 204)
        Me.TypeTextEdit.Name = "TypeTextEdit"
        Me.TypeTextEdit.Size = New System.Drawing.Size(211, 20)
        Me.TypeTextEdit.StyleController = Me.DataLayoutControl1
        Me.TypeTextEdit.TabIndex = 5
        '
        'TextEdit2
        '
        Me.TextEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "HSN/SAC", True))
        Me.TextEdit2.Location = New System.Drawing.Point(199, 36)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Size = New System.Drawing.Size(118, 20)
        Me.TextEdit2.StyleController = Me.DataLayoutControl1
        Me.TextEdit2.TabIndex = 6
        '
        'TextEdit3
        '
        Me.TextEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "HSN/SAC Detail", True))
        Me.TextEdit3.Location = New System.Drawing.Point(106, 276)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Size = New System.Drawing.Size(211, 20)
        Me.TextEdit3.StyleController = Me.DataLayoutControl1
        Me.TextEdit3.TabIndex = 7
        '
        'IGSTTextEdit
        '
        Me.IGSTTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "IGST", True))
        Me.IGSTTextEdit.Location = New System.Drawing.Point(106, 108)
        Me.IGSTTextEdit.Name = "IGSTTextEdit"
        Me.IGSTTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.IGSTTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.IGSTTextEdit.Properties.Mask.EditMask = "F"
        Me.IGSTTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.IGSTTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.IGSTTextEdit.Size = New System.Drawing.Size(56, 20)
        Me.IGSTTextEdit.StyleController = Me.DataLayoutControl1
        Me.IGSTTextEdit.TabIndex = 8
        '
        'SGSTTextEdit
        '
        Me.SGSTTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "SGST", True))
        Me.SGSTTextEdit.Location = New System.Drawing.Point(260, 84)
        Me.SGSTTextEdit.Name = "SGSTTextEdit"
        Me.SGSTTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.SGSTTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SGSTTextEdit.Properties.Mask.EditMask = "F"
        Me.SGSTTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.SGSTTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.SGSTTextEdit.Size = New System.Drawing.Size(57, 20)
        Me.SGSTTextEdit.StyleController = Me.DataLayoutControl1
        Me.SGSTTextEdit.TabIndex = 9
        '
        'CGSTTextEdit
        '
        Me.CGSTTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "CGST", True))
        Me.CGSTTextEdit.Location = New System.Drawing.Point(260, 108)
        Me.CGSTTextEdit.Name = "CGSTTextEdit"
        Me.CGSTTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.CGSTTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CGSTTextEdit.Properties.Mask.EditMask = "F"
        Me.CGSTTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.CGSTTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CGSTTextEdit.Size = New System.Drawing.Size(57, 20)
        Me.CGSTTextEdit.StyleController = Me.DataLayoutControl1
        Me.CGSTTextEdit.TabIndex = 10
        '
        'CESSTextEdit
        '
        Me.CESSTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "CESS", True))
        Me.CESSTextEdit.Location = New System.Drawing.Point(106, 84)
        Me.CESSTextEdit.Name = "CESSTextEdit"
        Me.CESSTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.CESSTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CESSTextEdit.Properties.Mask.EditMask = "F"
        Me.CESSTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.CESSTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CESSTextEdit.Size = New System.Drawing.Size(56, 20)
        Me.CESSTextEdit.StyleController = Me.DataLayoutControl1
        Me.CESSTextEdit.TabIndex = 11
        '
        'TextEdit4
        '
        Me.TextEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "SKU/Barcode", True))
        Me.TextEdit4.Location = New System.Drawing.Point(199, 60)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Size = New System.Drawing.Size(118, 20)
        Me.TextEdit4.StyleController = Me.DataLayoutControl1
        Me.TextEdit4.TabIndex = 12
        '
        'CostTextEdit
        '
        Me.CostTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Cost", True))
        Me.CostTextEdit.Location = New System.Drawing.Point(106, 132)
        Me.CostTextEdit.Name = "CostTextEdit"
        Me.CostTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.CostTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CostTextEdit.Properties.Mask.EditMask = "F"
        Me.CostTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.CostTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CostTextEdit.Size = New System.Drawing.Size(211, 20)
        Me.CostTextEdit.StyleController = Me.DataLayoutControl1
        Me.CostTextEdit.TabIndex = 13
        '
        'TextEdit5
        '
        Me.TextEdit5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Low Stock Alert", True))
        Me.TextEdit5.Location = New System.Drawing.Point(106, 156)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit5.Properties.Mask.EditMask = "N0"
        Me.TextEdit5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit5.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit5.Size = New System.Drawing.Size(211, 20)
        Me.TextEdit5.StyleController = Me.DataLayoutControl1
        Me.TextEdit5.TabIndex = 14
        '
        'TextEdit6
        '
        Me.TextEdit6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Get Order On Alert", True))
        Me.TextEdit6.Location = New System.Drawing.Point(106, 228)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit6.Properties.Mask.EditMask = "N0"
        Me.TextEdit6.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit6.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit6.Size = New System.Drawing.Size(211, 20)
        Me.TextEdit6.StyleController = Me.DataLayoutControl1
        Me.TextEdit6.TabIndex = 15
        '
        'TextEdit7
        '
        Me.TextEdit7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Selling Price", True))
        Me.TextEdit7.Location = New System.Drawing.Point(106, 180)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit7.Properties.Mask.EditMask = "F"
        Me.TextEdit7.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit7.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit7.Size = New System.Drawing.Size(211, 20)
        Me.TextEdit7.StyleController = Me.DataLayoutControl1
        Me.TextEdit7.TabIndex = 16
        '
        'TextEdit8
        '
        Me.TextEdit8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Purchase Price", True))
        Me.TextEdit8.Location = New System.Drawing.Point(106, 252)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit8.Properties.Mask.EditMask = "F"
        Me.TextEdit8.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit8.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit8.Size = New System.Drawing.Size(211, 20)
        Me.TextEdit8.StyleController = Me.DataLayoutControl1
        Me.TextEdit8.TabIndex = 17
        '
        'MeasureTextEdit
        '
        Me.MeasureTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Measure", True))
        Me.MeasureTextEdit.Location = New System.Drawing.Point(106, 300)
        Me.MeasureTextEdit.Name = "MeasureTextEdit"
        Me.MeasureTextEdit.Size = New System.Drawing.Size(63, 20)
        Me.MeasureTextEdit.StyleController = Me.DataLayoutControl1
        Me.MeasureTextEdit.TabIndex = 18
        '
        'DiscountTextEdit
        '
        Me.DiscountTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Discount", True))
        Me.DiscountTextEdit.Location = New System.Drawing.Point(267, 300)
        Me.DiscountTextEdit.Name = "DiscountTextEdit"
        Me.DiscountTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.DiscountTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DiscountTextEdit.Properties.Mask.EditMask = "F"
        Me.DiscountTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.DiscountTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.DiscountTextEdit.Size = New System.Drawing.Size(50, 20)
        Me.DiscountTextEdit.StyleController = Me.DataLayoutControl1
        Me.DiscountTextEdit.TabIndex = 19
        '
        'DescriptionTextEdit
        '
        Me.DescriptionTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Description", True))
        Me.DescriptionTextEdit.Location = New System.Drawing.Point(106, 324)
        Me.DescriptionTextEdit.Name = "DescriptionTextEdit"
        Me.DescriptionTextEdit.Size = New System.Drawing.Size(63, 20)
        Me.DescriptionTextEdit.StyleController = Me.DataLayoutControl1
        Me.DescriptionTextEdit.TabIndex = 20
        '
        'TextEdit9
        '
        Me.TextEdit9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Company Code", True))
        Me.TextEdit9.Location = New System.Drawing.Point(267, 324)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit9.Properties.Mask.EditMask = "N0"
        Me.TextEdit9.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit9.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit9.Size = New System.Drawing.Size(50, 20)
        Me.TextEdit9.StyleController = Me.DataLayoutControl1
        Me.TextEdit9.TabIndex = 21
        '
        'ExpireDateDateEdit
        '
        Me.ExpireDateDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "ExpireDate", True))
        Me.ExpireDateDateEdit.EditValue = Nothing
        Me.ExpireDateDateEdit.Location = New System.Drawing.Point(106, 348)
        Me.ExpireDateDateEdit.Name = "ExpireDateDateEdit"
        Me.ExpireDateDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ExpireDateDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ExpireDateDateEdit.Size = New System.Drawing.Size(63, 20)
        Me.ExpireDateDateEdit.StyleController = Me.DataLayoutControl1
        Me.ExpireDateDateEdit.TabIndex = 22
        '
        'GroupTextEdit
        '
        Me.GroupTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Group", True))
        Me.GroupTextEdit.Location = New System.Drawing.Point(267, 348)
        Me.GroupTextEdit.Name = "GroupTextEdit"
        Me.GroupTextEdit.Size = New System.Drawing.Size(50, 20)
        Me.GroupTextEdit.StyleController = Me.DataLayoutControl1
        Me.GroupTextEdit.TabIndex = 23
        '
        'CheckEdit1
        '
        Me.CheckEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Send SMS On Low Stock", True))
        Me.CheckEdit1.Location = New System.Drawing.Point(12, 372)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "Send SMS On Low Stock"
        Me.CheckEdit1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.CheckEdit1.Size = New System.Drawing.Size(157, 19)
        Me.CheckEdit1.StyleController = Me.DataLayoutControl1
        Me.CheckEdit1.TabIndex = 24
        '
        'CheckEdit2
        '
        Me.CheckEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Sell Include Tax", True))
        Me.CheckEdit2.Location = New System.Drawing.Point(173, 372)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Caption = "Sell Include Tax"
        Me.CheckEdit2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.CheckEdit2.Size = New System.Drawing.Size(144, 19)
        Me.CheckEdit2.StyleController = Me.DataLayoutControl1
        Me.CheckEdit2.TabIndex = 25
        '
        'CheckEdit3
        '
        Me.CheckEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Purchase Include Tax", True))
        Me.CheckEdit3.Location = New System.Drawing.Point(12, 395)
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.Caption = "Purchase Include Tax"
        Me.CheckEdit3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.CheckEdit3.Size = New System.Drawing.Size(157, 19)
        Me.CheckEdit3.StyleController = Me.DataLayoutControl1
        Me.CheckEdit3.TabIndex = 26
        '
        'StatusCheckEdit
        '
        Me.StatusCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Status", True))
        Me.StatusCheckEdit.Location = New System.Drawing.Point(173, 395)
        Me.StatusCheckEdit.Name = "StatusCheckEdit"
        Me.StatusCheckEdit.Properties.Caption = "Status"
        Me.StatusCheckEdit.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.StatusCheckEdit.Size = New System.Drawing.Size(144, 19)
        Me.StatusCheckEdit.StyleController = Me.DataLayoutControl1
        Me.StatusCheckEdit.TabIndex = 27
        '
        'TextEdit10
        '
        Me.TextEdit10.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Product Type", True))
        Me.TextEdit10.Location = New System.Drawing.Point(106, 418)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit10.Properties.Mask.EditMask = "N0"
        Me.TextEdit10.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit10.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit10.Size = New System.Drawing.Size(63, 20)
        Me.TextEdit10.StyleController = Me.DataLayoutControl1
        Me.TextEdit10.TabIndex = 28
        '
        'TagTextEdit
        '
        Me.TagTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Tag", True))
        Me.TagTextEdit.Location = New System.Drawing.Point(267, 418)
        Me.TagTextEdit.Name = "TagTextEdit"
        Me.TagTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.TagTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TagTextEdit.Properties.Mask.EditMask = "N0"
        Me.TagTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TagTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TagTextEdit.Size = New System.Drawing.Size(50, 20)
        Me.TagTextEdit.StyleController = Me.DataLayoutControl1
        Me.TagTextEdit.TabIndex = 29
        '
        'BrandTextEdit
        '
        Me.BrandTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Brand", True))
        Me.BrandTextEdit.Location = New System.Drawing.Point(106, 442)
        Me.BrandTextEdit.Name = "BrandTextEdit"
        Me.BrandTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.BrandTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BrandTextEdit.Properties.Mask.EditMask = "N0"
        Me.BrandTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.BrandTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.BrandTextEdit.Size = New System.Drawing.Size(63, 20)
        Me.BrandTextEdit.StyleController = Me.DataLayoutControl1
        Me.BrandTextEdit.TabIndex = 30
        '
        'TextEdit11
        '
        Me.TextEdit11.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Variant Type", True))
        Me.TextEdit11.Location = New System.Drawing.Point(267, 442)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit11.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit11.Properties.Mask.EditMask = "N0"
        Me.TextEdit11.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit11.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit11.Size = New System.Drawing.Size(50, 20)
        Me.TextEdit11.StyleController = Me.DataLayoutControl1
        Me.TextEdit11.TabIndex = 31
        '
        'TextEdit12
        '
        Me.TextEdit12.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Variant Name", True))
        Me.TextEdit12.Location = New System.Drawing.Point(106, 466)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Size = New System.Drawing.Size(63, 20)
        Me.TextEdit12.StyleController = Me.DataLayoutControl1
        Me.TextEdit12.TabIndex = 32
        '
        'TextEdit13
        '
        Me.TextEdit13.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Find Key", True))
        Me.TextEdit13.Location = New System.Drawing.Point(267, 466)
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit13.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit13.Properties.Mask.EditMask = "N0"
        Me.TextEdit13.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit13.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit13.Size = New System.Drawing.Size(50, 20)
        Me.TextEdit13.StyleController = Me.DataLayoutControl1
        Me.TextEdit13.TabIndex = 33
        '
        'ImagePictureEdit
        '
        Me.ImagePictureEdit.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImagePictureEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Image", True))
        Me.ImagePictureEdit.Location = New System.Drawing.Point(12, 12)
        Me.ImagePictureEdit.Name = "ImagePictureEdit"
        Me.ImagePictureEdit.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.ImagePictureEdit.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.ImagePictureEdit.Properties.ZoomAccelerationFactor = 1.0R
        Me.ImagePictureEdit.Size = New System.Drawing.Size(89, 68)
        Me.ImagePictureEdit.StyleController = Me.DataLayoutControl1
        Me.ImagePictureEdit.TabIndex = 34
        '
        'TextEdit14
        '
        Me.TextEdit14.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Hilight Tag", True))
        Me.TextEdit14.Location = New System.Drawing.Point(106, 490)
        Me.TextEdit14.Name = "TextEdit14"
        Me.TextEdit14.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit14.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit14.Properties.Mask.EditMask = "N0"
        Me.TextEdit14.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit14.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit14.Size = New System.Drawing.Size(63, 20)
        Me.TextEdit14.StyleController = Me.DataLayoutControl1
        Me.TextEdit14.TabIndex = 35
        '
        'RateEditableCheckEdit
        '
        Me.RateEditableCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "RateEditable", True))
        Me.RateEditableCheckEdit.Location = New System.Drawing.Point(173, 490)
        Me.RateEditableCheckEdit.Name = "RateEditableCheckEdit"
        Me.RateEditableCheckEdit.Properties.Caption = "Rate Editable"
        Me.RateEditableCheckEdit.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RateEditableCheckEdit.Size = New System.Drawing.Size(144, 19)
        Me.RateEditableCheckEdit.StyleController = Me.DataLayoutControl1
        Me.RateEditableCheckEdit.TabIndex = 36
        '
        'AskWeightCheckEdit
        '
        Me.AskWeightCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "AskWeight", True))
        Me.AskWeightCheckEdit.Location = New System.Drawing.Point(12, 514)
        Me.AskWeightCheckEdit.Name = "AskWeightCheckEdit"
        Me.AskWeightCheckEdit.Properties.Caption = "Ask Weight"
        Me.AskWeightCheckEdit.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AskWeightCheckEdit.Size = New System.Drawing.Size(157, 19)
        Me.AskWeightCheckEdit.StyleController = Me.DataLayoutControl1
        Me.AskWeightCheckEdit.TabIndex = 37
        '
        'WeightTextEdit
        '
        Me.WeightTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ItemBindingSource, "Weight", True))
        Me.WeightTextEdit.Location = New System.Drawing.Point(267, 514)
        Me.WeightTextEdit.Name = "WeightTextEdit"
        Me.WeightTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.WeightTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.WeightTextEdit.Properties.Mask.EditMask = "F"
        Me.WeightTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.WeightTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.WeightTextEdit.Size = New System.Drawing.Size(50, 20)
        Me.WeightTextEdit.StyleController = Me.DataLayoutControl1
        Me.WeightTextEdit.TabIndex = 38
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(329, 546)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AllowDrawBackground = False
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem4, Me.ItemForMeasure, Me.ItemForDiscount, Me.ItemForDescription, Me.LayoutControlItem9, Me.ItemForExpireDate, Me.ItemForGroup, Me.LayoutControlItem10, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.ItemForStatus, Me.LayoutControlItem13, Me.ItemForTag, Me.ItemForBrand, Me.LayoutControlItem14, Me.LayoutControlItem15, Me.LayoutControlItem16, Me.LayoutControlItem17, Me.ItemForRateEditable, Me.ItemForAskWeight, Me.ItemForWeight, Me.ItemForImage, Me.ItemForType, Me.LayoutControlItem3, Me.LayoutControlItem8, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem5, Me.ItemForCESS, Me.ItemForSGST, Me.ItemForCGST, Me.ItemForCost, Me.ItemForIGST})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "autoGeneratedGroup0"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(309, 526)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.TextEdit1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(93, 0)
        Me.LayoutControlItem1.Name = "ItemForItem Name"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(216, 24)
        Me.LayoutControlItem1.Text = "Item Name"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(91, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.TextEdit2
        Me.LayoutControlItem2.Location = New System.Drawing.Point(93, 24)
        Me.LayoutControlItem2.Name = "ItemForHSN/SAC"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(216, 24)
        Me.LayoutControlItem2.Text = "HSN/SAC"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(91, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.TextEdit4
        Me.LayoutControlItem4.Location = New System.Drawing.Point(93, 48)
        Me.LayoutControlItem4.Name = "ItemForSKU/Barcode"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(216, 24)
        Me.LayoutControlItem4.Text = "SKU/Barcode"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(91, 13)
        '
        'ItemForMeasure
        '
        Me.ItemForMeasure.Control = Me.MeasureTextEdit
        Me.ItemForMeasure.Location = New System.Drawing.Point(0, 288)
        Me.ItemForMeasure.Name = "ItemForMeasure"
        Me.ItemForMeasure.Size = New System.Drawing.Size(161, 24)
        Me.ItemForMeasure.Text = "Measure"
        Me.ItemForMeasure.TextSize = New System.Drawing.Size(91, 13)
        '
        'ItemForDiscount
        '
        Me.ItemForDiscount.Control = Me.DiscountTextEdit
        Me.ItemForDiscount.Location = New System.Drawing.Point(161, 288)
        Me.ItemForDiscount.Name = "ItemForDiscount"
        Me.ItemForDiscount.Size = New System.Drawing.Size(148, 24)
        Me.ItemForDiscount.Text = "Discount"
        Me.ItemForDiscount.TextSize = New System.Drawing.Size(91, 13)
        '
        'ItemForDescription
        '
        Me.ItemForDescription.Control = Me.DescriptionTextEdit
        Me.ItemForDescription.Location = New System.Drawing.Point(0, 312)
        Me.ItemForDescription.Name = "ItemForDescription"
        Me.ItemForDescription.Size = New System.Drawing.Size(161, 24)
        Me.ItemForDescription.Text = "Description"
        Me.ItemForDescription.TextSize = New System.Drawing.Size(91, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.TextEdit9
        Me.LayoutControlItem9.Location = New System.Drawing.Point(161, 312)
        Me.LayoutControlItem9.Name = "ItemForCompany Code"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(148, 24)
        Me.LayoutControlItem9.Text = "Company Code"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(91, 13)
        '
        'ItemForExpireDate
        '
        Me.ItemForExpireDate.Control = Me.ExpireDateDateEdit
        Me.ItemForExpireDate.Location = New System.Drawing.Point(0, 336)
        Me.ItemForExpireDate.Name = "ItemForExpireDate"
        Me.ItemForExpireDate.Size = New System.Drawing.Size(161, 24)
        Me.ItemForExpireDate.Text = "Expire Date"
        Me.ItemForExpireDate.TextSize = New System.Drawing.Size(91, 13)
        '
        'ItemForGroup
        '
        Me.ItemForGroup.Control = Me.GroupTextEdit
        Me.ItemForGroup.Location = New System.Drawing.Point(161, 336)
        Me.ItemForGroup.Name = "ItemForGroup"
        Me.ItemForGroup.Size = New System.Drawing.Size(148, 24)
        Me.ItemForGroup.Text = "Group"
        Me.ItemForGroup.TextSize = New System.Drawing.Size(91, 13)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.CheckEdit1
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 360)
        Me.LayoutControlItem10.Name = "ItemForSend SMS On Low Stock"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(161, 23)
        Me.LayoutControlItem10.Text = "Send SMS On Low Stock"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.CheckEdit2
        Me.LayoutControlItem11.Location = New System.Drawing.Point(161, 360)
        Me.LayoutControlItem11.Name = "ItemForSell Include Tax"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(148, 23)
        Me.LayoutControlItem11.Text = "Sell Include Tax"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.CheckEdit3
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 383)
        Me.LayoutControlItem12.Name = "ItemForPurchase Include Tax"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(161, 23)
        Me.LayoutControlItem12.Text = "Purchase Include Tax"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'ItemForStatus
        '
        Me.ItemForStatus.Control = Me.StatusCheckEdit
        Me.ItemForStatus.Location = New System.Drawing.Point(161, 383)
        Me.ItemForStatus.Name = "ItemForStatus"
        Me.ItemForStatus.Size = New System.Drawing.Size(148, 23)
        Me.ItemForStatus.Text = "Status"
        Me.ItemForStatus.TextSize = New System.Drawing.Size(0, 0)
        Me.ItemForStatus.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.TextEdit10
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 406)
        Me.LayoutControlItem13.Name = "ItemForProduct Type"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(161, 24)
        Me.LayoutControlItem13.Text = "Product Type"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(91, 13)
        '
        'ItemForTag
        '
        Me.ItemForTag.Control = Me.TagTextEdit
        Me.ItemForTag.Location = New System.Drawing.Point(161, 406)
        Me.ItemForTag.Name = "ItemForTag"
        Me.ItemForTag.Size = New System.Drawing.Size(148, 24)
        Me.ItemForTag.Text = "Tag"
        Me.ItemForTag.TextSize = New System.Drawing.Size(91, 13)
        '
        'ItemForBrand
        '
        Me.ItemForBrand.Control = Me.BrandTextEdit
        Me.ItemForBrand.Location = New System.Drawing.Point(0, 430)
        Me.ItemForBrand.Name = "ItemForBrand"
        Me.ItemForBrand.Size = New System.Drawing.Size(161, 24)
        Me.ItemForBrand.Text = "Brand"
        Me.ItemForBrand.TextSize = New System.Drawing.Size(91, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.TextEdit11
        Me.LayoutControlItem14.Location = New System.Drawing.Point(161, 430)
        Me.LayoutControlItem14.Name = "ItemForVariant Type"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(148, 24)
        Me.LayoutControlItem14.Text = "Variant Type"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(91, 13)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.TextEdit12
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 454)
        Me.LayoutControlItem15.Name = "ItemForVariant Name"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(161, 24)
        Me.LayoutControlItem15.Text = "Variant Name"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(91, 13)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.TextEdit13
        Me.LayoutControlItem16.Location = New System.Drawing.Point(161, 454)
        Me.LayoutControlItem16.Name = "ItemForFind Key"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(148, 24)
        Me.LayoutControlItem16.Text = "Find Key"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(91, 13)
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.TextEdit14
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 478)
        Me.LayoutControlItem17.Name = "ItemForHilight Tag"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(161, 24)
        Me.LayoutControlItem17.Text = "Hilight Tag"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(91, 13)
        '
        'ItemForRateEditable
        '
        Me.ItemForRateEditable.Control = Me.RateEditableCheckEdit
        Me.ItemForRateEditable.Location = New System.Drawing.Point(161, 478)
        Me.ItemForRateEditable.Name = "ItemForRateEditable"
        Me.ItemForRateEditable.Size = New System.Drawing.Size(148, 24)
        Me.ItemForRateEditable.Text = "Rate Editable"
        Me.ItemForRateEditable.TextSize = New System.Drawing.Size(0, 0)
        Me.ItemForRateEditable.TextVisible = False
        '
        'ItemForAskWeight
        '
        Me.ItemForAskWeight.Control = Me.AskWeightCheckEdit
        Me.ItemForAskWeight.Location = New System.Drawing.Point(0, 502)
        Me.ItemForAskWeight.Name = "ItemForAskWeight"
        Me.ItemForAskWeight.Size = New System.Drawing.Size(161, 24)
        Me.ItemForAskWeight.Text = "Ask Weight"
        Me.ItemForAskWeight.TextSize = New System.Drawing.Size(0, 0)
        Me.ItemForAskWeight.TextVisible = False
        '
        'ItemForWeight
        '
        Me.ItemForWeight.Control = Me.WeightTextEdit
        Me.ItemForWeight.Location = New System.Drawing.Point(161, 502)
        Me.ItemForWeight.Name = "ItemForWeight"
        Me.ItemForWeight.Size = New System.Drawing.Size(148, 24)
        Me.ItemForWeight.Text = "Weight"
        Me.ItemForWeight.TextSize = New System.Drawing.Size(91, 13)
        '
        'ItemForImage
        '
        Me.ItemForImage.Control = Me.ImagePictureEdit
        Me.ItemForImage.Location = New System.Drawing.Point(0, 0)
        Me.ItemForImage.Name = "ItemForImage"
        Me.ItemForImage.Size = New System.Drawing.Size(93, 72)
        Me.ItemForImage.StartNewLine = True
        Me.ItemForImage.Text = "Image"
        Me.ItemForImage.TextSize = New System.Drawing.Size(0, 0)
        Me.ItemForImage.TextVisible = False
        '
        'ItemForType
        '
        Me.ItemForType.Control = Me.TypeTextEdit
        Me.ItemForType.Location = New System.Drawing.Point(0, 192)
        Me.ItemForType.Name = "ItemForType"
        Me.ItemForType.Size = New System.Drawing.Size(309, 24)
        Me.ItemForType.Text = "Type"
        Me.ItemForType.TextSize = New System.Drawing.Size(91, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.TextEdit3
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 264)
        Me.LayoutControlItem3.Name = "ItemForHSN/SAC Detail"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(309, 24)
        Me.LayoutControlItem3.Text = "HSN/SAC Detail"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(91, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.TextEdit8
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 240)
        Me.LayoutControlItem8.Name = "ItemForPurchase Price"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(309, 24)
        Me.LayoutControlItem8.Text = "Purchase Price"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(91, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.TextEdit6
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 216)
        Me.LayoutControlItem6.Name = "ItemForGet Order On Alert"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(309, 24)
        Me.LayoutControlItem6.Text = "Get Order On Alert"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(91, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.TextEdit7
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 168)
        Me.LayoutControlItem7.Name = "ItemForSelling Price"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(309, 24)
        Me.LayoutControlItem7.Text = "Selling Price"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(91, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.TextEdit5
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 144)
        Me.LayoutControlItem5.Name = "ItemForLow Stock Alert"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(309, 24)
        Me.LayoutControlItem5.Text = "Low Stock Alert"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(91, 13)
        '
        'ItemForCESS
        '
        Me.ItemForCESS.Control = Me.CESSTextEdit
        Me.ItemForCESS.Location = New System.Drawing.Point(0, 72)
        Me.ItemForCESS.Name = "ItemForCESS"
        Me.ItemForCESS.Size = New System.Drawing.Size(154, 24)
        Me.ItemForCESS.Text = "CESS"
        Me.ItemForCESS.TextSize = New System.Drawing.Size(91, 13)
        '
        'ItemForSGST
        '
        Me.ItemForSGST.Control = Me.SGSTTextEdit
        Me.ItemForSGST.Location = New System.Drawing.Point(154, 72)
        Me.ItemForSGST.Name = "ItemForSGST"
        Me.ItemForSGST.Size = New System.Drawing.Size(155, 24)
        Me.ItemForSGST.Text = "SGST"
        Me.ItemForSGST.TextSize = New System.Drawing.Size(91, 13)
        '
        'ItemForCGST
        '
        Me.ItemForCGST.Control = Me.CGSTTextEdit
        Me.ItemForCGST.Location = New System.Drawing.Point(154, 96)
        Me.ItemForCGST.Name = "ItemForCGST"
        Me.ItemForCGST.Size = New System.Drawing.Size(155, 24)
        Me.ItemForCGST.Text = "CGST"
        Me.ItemForCGST.TextSize = New System.Drawing.Size(91, 13)
        '
        'ItemForCost
        '
        Me.ItemForCost.Control = Me.CostTextEdit
        Me.ItemForCost.Location = New System.Drawing.Point(0, 120)
        Me.ItemForCost.Name = "ItemForCost"
        Me.ItemForCost.Size = New System.Drawing.Size(309, 24)
        Me.ItemForCost.Text = "Cost"
        Me.ItemForCost.TextSize = New System.Drawing.Size(91, 13)
        '
        'ItemForIGST
        '
        Me.ItemForIGST.Control = Me.IGSTTextEdit
        Me.ItemForIGST.Location = New System.Drawing.Point(0, 96)
        Me.ItemForIGST.Name = "ItemForIGST"
        Me.ItemForIGST.Size = New System.Drawing.Size(154, 24)
        Me.ItemForIGST.Text = "IGST"
        Me.ItemForIGST.TextSize = New System.Drawing.Size(91, 13)
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(16, 9)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(98, 25)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Item Name"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(289, 416)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton1.TabIndex = 3
        Me.SimpleButton1.Text = "Close"
        '
        'ItemTableAdapter
        '
        Me.ItemTableAdapter.ClearBeforeFill = True
        '
        'TabPane1
        '
        Me.TabPane1.Controls.Add(Me.TabNavigationPage1)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage2)
        Me.TabPane1.Location = New System.Drawing.Point(17, 40)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabNavigationPage1, Me.TabNavigationPage2})
        Me.TabPane1.RegularSize = New System.Drawing.Size(347, 370)
        Me.TabPane1.SelectedPage = Me.TabNavigationPage2
        Me.TabPane1.Size = New System.Drawing.Size(347, 370)
        Me.TabPane1.TabIndex = 4
        Me.TabPane1.Text = "TabPane1"
        '
        'TabNavigationPage1
        '
        Me.TabNavigationPage1.Caption = "Item Details"
        Me.TabNavigationPage1.Controls.Add(Me.DataLayoutControl1)
        Me.TabNavigationPage1.Name = "TabNavigationPage1"
        Me.TabNavigationPage1.Size = New System.Drawing.Size(329, 326)
        '
        'TabNavigationPage2
        '
        Me.TabNavigationPage2.Caption = "Item Taxation"
        Me.TabNavigationPage2.Controls.Add(Me.TextEdit18)
        Me.TabNavigationPage2.Controls.Add(Me.LabelControl5)
        Me.TabNavigationPage2.Controls.Add(Me.TextEdit17)
        Me.TabNavigationPage2.Controls.Add(Me.LabelControl4)
        Me.TabNavigationPage2.Controls.Add(Me.TextEdit16)
        Me.TabNavigationPage2.Controls.Add(Me.LabelControl3)
        Me.TabNavigationPage2.Controls.Add(Me.TextEdit15)
        Me.TabNavigationPage2.Controls.Add(Me.LabelControl2)
        Me.TabNavigationPage2.Name = "TabNavigationPage2"
        Me.TabNavigationPage2.Size = New System.Drawing.Size(329, 325)
        '
        'TextEdit18
        '
        Me.TextEdit18.Enabled = False
        Me.TextEdit18.Location = New System.Drawing.Point(13, 166)
        Me.TextEdit18.Name = "TextEdit18"
        Me.TextEdit18.Size = New System.Drawing.Size(100, 20)
        Me.TextEdit18.TabIndex = 7
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(13, 147)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl5.TabIndex = 6
        Me.LabelControl5.Text = "Taxable Value"
        '
        'TextEdit17
        '
        Me.TextEdit17.Enabled = False
        Me.TextEdit17.Location = New System.Drawing.Point(13, 121)
        Me.TextEdit17.Name = "TextEdit17"
        Me.TextEdit17.Size = New System.Drawing.Size(100, 20)
        Me.TextEdit17.TabIndex = 5
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(13, 102)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "Total Tax"
        '
        'TextEdit16
        '
        Me.TextEdit16.Enabled = False
        Me.TextEdit16.Location = New System.Drawing.Point(13, 76)
        Me.TextEdit16.Name = "TextEdit16"
        Me.TextEdit16.Size = New System.Drawing.Size(100, 20)
        Me.TextEdit16.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(13, 57)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "GST Rate"
        '
        'TextEdit15
        '
        Me.TextEdit15.Enabled = False
        Me.TextEdit15.Location = New System.Drawing.Point(13, 31)
        Me.TextEdit15.Name = "TextEdit15"
        Me.TextEdit15.Size = New System.Drawing.Size(100, 20)
        Me.TextEdit15.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(13, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "GST Discount"
        '
        'itemdetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabPane1)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "itemdetails"
        Me.Size = New System.Drawing.Size(382, 451)
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataLayoutControl1.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypeTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.MeasureTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescriptionTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpireDateDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpireDateDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TagTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrandTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagePictureEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateEditableCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AskWeightCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WeightTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForMeasure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForDiscount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForExpireDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForTag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForBrand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForRateEditable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForAskWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForCESS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForSGST, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForCGST, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForIGST, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.TabNavigationPage1.ResumeLayout(False)
        Me.TabNavigationPage2.ResumeLayout(False)
        Me.TabNavigationPage2.PerformLayout()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrateNex_OfficeDataSet As JalteNix.DrateNex_OfficeDataSet
    Friend WithEvents TypeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IGSTTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SGSTTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CGSTTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CESSTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CostTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MeasureTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DiscountTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DescriptionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ExpireDateDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents StatusCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TextEdit10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TagTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BrandTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit12 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit13 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ImagePictureEdit As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents TextEdit14 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RateEditableCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents AskWeightCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents WeightTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMeasure As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDiscount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDescription As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForExpireDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForGroup As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForStatus As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTag As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBrand As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRateEditable As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAskWeight As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForWeight As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForImage As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCESS As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSGST As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCGST As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCost As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIGST As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.ItemTableAdapter
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents TabNavigationPage1 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents TabNavigationPage2 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents TextEdit18 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit17 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit16 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit15 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl

End Class
