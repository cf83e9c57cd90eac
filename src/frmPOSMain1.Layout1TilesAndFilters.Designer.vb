Partial Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        Dim TileViewItemElement1 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement2 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement3 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement4 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement5 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement6 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        '
        'TileViewItemElement1
        '
        TileViewItemElement1.AnchorAlignment = DevExpress.Utils.AnchorAlignment.Right
        TileViewItemElement1.AnchorIndent = 0
        TileViewItemElement1.AnchorOffset = New System.Drawing.Point(10, 0)
        TileViewItemElement1.Appearance.Normal.Options.UseTextOptions = True
        TileViewItemElement1.Appearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TileViewItemElement1.Column = Me.TileViewColumn32
        TileViewItemElement1.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileViewItemElement1.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomOutside
        TileViewItemElement1.ImageSize = New System.Drawing.Size(140, 95)
        TileViewItemElement1.MaxWidth = 50
        TileViewItemElement1.Text = "TileViewColumn32"
        TileViewItemElement1.Width = 50
        '
        'TileViewItemElement2
        '
        TileViewItemElement2.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement2.Appearance.Normal.Options.UseFont = True
        TileViewItemElement2.Appearance.Normal.Options.UseTextOptions = True
        TileViewItemElement2.Appearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TileViewItemElement2.Column = Me.TileViewColumn2
        TileViewItemElement2.Text = "TileViewColumn2"
        TileViewItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement2.TextLocation = New System.Drawing.Point(0, 45)
        Me.TileView3.TileTemplate.Add(TileViewItemElement1)
        Me.TileView3.TileTemplate.Add(TileViewItemElement2)
        '
        'TileViewColumn1
        '
        Me.TileViewColumn1.FieldName = "id"
        Me.TileViewColumn1.Name = "TileViewColumn1"
        Me.TileViewColumn1.Visible = True
        Me.TileViewColumn1.VisibleIndex = 0
        '
        'TileViewColumn3
        '
        Me.TileViewColumn3.FieldName = "Type"
        Me.TileViewColumn3.Name = "TileViewColumn3"
        Me.TileViewColumn3.Visible = True
        Me.TileViewColumn3.VisibleIndex = 3
        '
        'TileViewColumn4
        '
        Me.TileViewColumn4.FieldName = "HSN/SAC"
        Me.TileViewColumn4.Name = "TileViewColumn4"
        Me.TileViewColumn4.Visible = True
        Me.TileViewColumn4.VisibleIndex = 4
        '
        'TileViewColumn5
        '
        Me.TileViewColumn5.FieldName = "HSN/SAC Detail"
        Me.TileViewColumn5.Name = "TileViewColumn5"
        Me.TileViewColumn5.Visible = True
        Me.TileViewColumn5.VisibleIndex = 5
        '
        'TileViewColumn6
        '
        Me.TileViewColumn6.FieldName = "IGST"
        Me.TileViewColumn6.Name = "TileViewColumn6"
        Me.TileViewColumn6.Visible = True
        Me.TileViewColumn6.VisibleIndex = 6
        '
        'TileViewColumn7
        '
        Me.TileViewColumn7.FieldName = "SGST"
        Me.TileViewColumn7.Name = "TileViewColumn7"
        Me.TileViewColumn7.Visible = True
        Me.TileViewColumn7.VisibleIndex = 7
        '
        'TileViewColumn8
        '
        Me.TileViewColumn8.FieldName = "CGST"
        Me.TileViewColumn8.Name = "TileViewColumn8"
        Me.TileViewColumn8.Visible = True
        Me.TileViewColumn8.VisibleIndex = 8
        '
        'TileViewColumn9
        '
        Me.TileViewColumn9.FieldName = "CESS"
        Me.TileViewColumn9.Name = "TileViewColumn9"
        Me.TileViewColumn9.Visible = True
        Me.TileViewColumn9.VisibleIndex = 9
        '
        'TileViewColumn10
        '
        Me.TileViewColumn10.FieldName = "SKU/Barcode"
        Me.TileViewColumn10.Name = "TileViewColumn10"
        Me.TileViewColumn10.Visible = True
        Me.TileViewColumn10.VisibleIndex = 10
        '
        'TileViewColumn11
        '
        Me.TileViewColumn11.FieldName = "Cost"
        Me.TileViewColumn11.Name = "TileViewColumn11"
        Me.TileViewColumn11.Visible = True
        Me.TileViewColumn11.VisibleIndex = 11
        '
        'TileViewColumn12
        '
        Me.TileViewColumn12.FieldName = "Low Stock Alert"
        Me.TileViewColumn12.Name = "TileViewColumn12"
        Me.TileViewColumn12.Visible = True
        Me.TileViewColumn12.VisibleIndex = 12
        '
        'TileViewColumn13
        '
        Me.TileViewColumn13.FieldName = "Get Order On Alert"
        Me.TileViewColumn13.Name = "TileViewColumn13"
        Me.TileViewColumn13.Visible = True
        Me.TileViewColumn13.VisibleIndex = 13
        '
        'TileViewColumn15
        '
        Me.TileViewColumn15.FieldName = "Purchase Price"
        Me.TileViewColumn15.Name = "TileViewColumn15"
        Me.TileViewColumn15.Visible = True
        Me.TileViewColumn15.VisibleIndex = 15
        '
        'TileViewColumn16
        '
        Me.TileViewColumn16.FieldName = "Measure"
        Me.TileViewColumn16.Name = "TileViewColumn16"
        Me.TileViewColumn16.Visible = True
        Me.TileViewColumn16.VisibleIndex = 16
        '
        'TileViewColumn17
        '
        Me.TileViewColumn17.FieldName = "Discount"
        Me.TileViewColumn17.Name = "TileViewColumn17"
        Me.TileViewColumn17.Visible = True
        Me.TileViewColumn17.VisibleIndex = 17
        '
        'TileViewColumn18
        '
        Me.TileViewColumn18.FieldName = "Description"
        Me.TileViewColumn18.Name = "TileViewColumn18"
        Me.TileViewColumn18.Visible = True
        Me.TileViewColumn18.VisibleIndex = 18
        '
        'TileViewColumn19
        '
        Me.TileViewColumn19.FieldName = "Company Code"
        Me.TileViewColumn19.Name = "TileViewColumn19"
        Me.TileViewColumn19.Visible = True
        Me.TileViewColumn19.VisibleIndex = 19
        '
        'TileViewColumn20
        '
        Me.TileViewColumn20.FieldName = "ExpireDate"
        Me.TileViewColumn20.Name = "TileViewColumn20"
        Me.TileViewColumn20.Visible = True
        Me.TileViewColumn20.VisibleIndex = 20
        '
        'TileViewColumn21
        '
        Me.TileViewColumn21.FieldName = "Group"
        Me.TileViewColumn21.Name = "TileViewColumn21"
        Me.TileViewColumn21.Visible = True
        Me.TileViewColumn21.VisibleIndex = 21
        '
        'TileViewColumn22
        '
        Me.TileViewColumn22.FieldName = "Send SMS On Low Stock"
        Me.TileViewColumn22.Name = "TileViewColumn22"
        Me.TileViewColumn22.Visible = True
        Me.TileViewColumn22.VisibleIndex = 22
        '
        'TileViewColumn23
        '
        Me.TileViewColumn23.FieldName = "Sell Include Tax"
        Me.TileViewColumn23.Name = "TileViewColumn23"
        Me.TileViewColumn23.Visible = True
        Me.TileViewColumn23.VisibleIndex = 23
        '
        'TileViewColumn24
        '
        Me.TileViewColumn24.FieldName = "Purchase Include Tax"
        Me.TileViewColumn24.Name = "TileViewColumn24"
        Me.TileViewColumn24.Visible = True
        Me.TileViewColumn24.VisibleIndex = 24
        '
        'TileViewColumn25
        '
        Me.TileViewColumn25.FieldName = "Status"
        Me.TileViewColumn25.Name = "TileViewColumn25"
        Me.TileViewColumn25.Visible = True
        Me.TileViewColumn25.VisibleIndex = 25
        '
        'TileViewColumn26
        '
        Me.TileViewColumn26.FieldName = "Product Type"
        Me.TileViewColumn26.Name = "TileViewColumn26"
        Me.TileViewColumn26.Visible = True
        Me.TileViewColumn26.VisibleIndex = 26
        '
        'TileViewColumn27
        '
        Me.TileViewColumn27.FieldName = "Brand"
        Me.TileViewColumn27.Name = "TileViewColumn27"
        Me.TileViewColumn27.Visible = True
        Me.TileViewColumn27.VisibleIndex = 27
        '
        'TileViewColumn28
        '
        Me.TileViewColumn28.FieldName = "Tag"
        Me.TileViewColumn28.Name = "TileViewColumn28"
        Me.TileViewColumn28.Visible = True
        Me.TileViewColumn28.VisibleIndex = 28
        '
        'TileViewColumn29
        '
        Me.TileViewColumn29.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.TileViewColumn29.FieldName = "Variant Type"
        Me.TileViewColumn29.Name = "TileViewColumn29"
        Me.TileViewColumn29.Visible = True
        Me.TileViewColumn29.VisibleIndex = 29
        '
        'TileViewColumn30
        '
        Me.TileViewColumn30.FieldName = "Variant Name"
        Me.TileViewColumn30.Name = "TileViewColumn30"
        Me.TileViewColumn30.Visible = True
        Me.TileViewColumn30.VisibleIndex = 30
        '
        'TileViewColumn31
        '
        Me.TileViewColumn31.FieldName = "Find Key"
        Me.TileViewColumn31.Name = "TileViewColumn31"
        Me.TileViewColumn31.Visible = True
        Me.TileViewColumn31.VisibleIndex = 31
        '
        'TileViewColumn33
        '
        Me.TileViewColumn33.FieldName = "Hilight Tag"
        Me.TileViewColumn33.Name = "TileViewColumn33"
        Me.TileViewColumn33.Visible = True
        Me.TileViewColumn33.VisibleIndex = 32
        '
        'TileViewColumn34
        '
        Me.TileViewColumn34.FieldName = "RateEditable"
        Me.TileViewColumn34.Name = "TileViewColumn34"
        Me.TileViewColumn34.Visible = True
        Me.TileViewColumn34.VisibleIndex = 33
        '
        'TileViewColumn35
        '
        Me.TileViewColumn35.FieldName = "AskWeight"
        Me.TileViewColumn35.Name = "TileViewColumn35"
        Me.TileViewColumn35.Visible = True
        Me.TileViewColumn35.VisibleIndex = 34
        '
        'TileViewColumn36
        '
        Me.TileViewColumn36.FieldName = "Weight"
        Me.TileViewColumn36.Name = "TileViewColumn36"
        Me.TileViewColumn36.Visible = True
        Me.TileViewColumn36.VisibleIndex = 35
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Item"
        Me.GridControl1.DataSource = Me.SqlDataSource2
        Me.GridControl1.Location = New System.Drawing.Point(2, 47)
        Me.GridControl1.MainView = Me.TileView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Padding = New System.Windows.Forms.Padding(10)
        Me.GridControl1.Size = New System.Drawing.Size(604, 210)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView1})
        '
        'TileView1
        '
        Me.TileView1.Appearance.EmptySpace.BackColor = System.Drawing.Color.White
        Me.TileView1.Appearance.EmptySpace.Options.UseBackColor = True
        Me.TileView1.Appearance.ItemHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TileView1.Appearance.ItemHovered.Options.UseBackColor = True
        Me.TileView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TileView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid1, Me.colItemName, Me.colType1, Me.GridColumn4, Me.GridColumn5, Me.colIGST1, Me.colSGST1, Me.colCGST1, Me.colCESS1, Me.GridColumn6, Me.colCost, Me.colLowStockAlert, Me.colGetOrderOnAlert, Me.colSellingPrice, Me.colPurchasePrice, Me.colMeasure, Me.colDiscount, Me.colDescription1, Me.colCompanyCode1, Me.colExpireDate, Me.colGroup, Me.colSendSMSOnLowStock, Me.colSellIncludeTax, Me.colPurchaseIncludeTax, Me.colStatus, Me.colProductType, Me.colBrand, Me.colTag, Me.colVariantType, Me.colVariantName, Me.colFindKey, Me.colImage, Me.colHilightTag, Me.colRateEditable, Me.colAskWeight, Me.colWeight})
        Me.TileView1.ColumnSet.GroupColumn = Me.colVariantName
        Me.TileView1.GridControl = Me.GridControl1
        Me.TileView1.Name = "TileView1"
        Me.TileView1.OptionsTiles.AllowItemHover = True
        Me.TileView1.OptionsTiles.ColumnCount = 3
        Me.TileView1.OptionsTiles.HighlightFocusedTileOnGridLoad = True
        Me.TileView1.OptionsTiles.IndentBetweenGroups = 20
        Me.TileView1.OptionsTiles.ItemSize = New System.Drawing.Size(185, 90)
        Me.TileView1.OptionsTiles.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TileView1.OptionsTiles.Padding = New System.Windows.Forms.Padding(-30, -30, -30, 10)
        Me.TileView1.OptionsTiles.RowCount = 0
        Me.TileView1.OptionsTiles.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollBar
        Me.TileView1.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        Me.TileView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.TileView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colVariantName, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'TileViewItemElement3
        '
        TileViewItemElement3.AnchorAlignment = DevExpress.Utils.AnchorAlignment.Right
        TileViewItemElement3.AnchorIndent = 0
        TileViewItemElement3.AnchorOffset = New System.Drawing.Point(10, 0)
        TileViewItemElement3.Column = Me.colImage
        TileViewItemElement3.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        TileViewItemElement3.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomOutside
        TileViewItemElement3.ImageSize = New System.Drawing.Size(72, 95)
        TileViewItemElement3.MaxWidth = 50
        TileViewItemElement3.Text = "colImage"
        TileViewItemElement3.Width = 50
        '
        'TileViewItemElement4
        '
        TileViewItemElement4.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement4.Appearance.Normal.Options.UseFont = True
        TileViewItemElement4.Column = Me.colItemName
        TileViewItemElement4.MaxWidth = 50
        TileViewItemElement4.Text = "colItemName"
        TileViewItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileViewItemElement4.TextLocation = New System.Drawing.Point(45, 0)
        TileViewItemElement4.Width = 100
        '
        'TileViewItemElement5
        '
        TileViewItemElement5.AnchorAlignment = DevExpress.Utils.AnchorAlignment.Bottom
        TileViewItemElement5.AnchorElementIndex = 1
        TileViewItemElement5.AnchorOffset = New System.Drawing.Point(0, -3)
        TileViewItemElement5.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        TileViewItemElement5.Appearance.Normal.ForeColor = System.Drawing.Color.OrangeRed
        TileViewItemElement5.Appearance.Normal.Options.UseFont = True
        TileViewItemElement5.Appearance.Normal.Options.UseForeColor = True
        TileViewItemElement5.Column = Me.colSellingPrice
        TileViewItemElement5.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileViewItemElement5.Text = "colSellingPrice"
        Me.TileView1.TileTemplate.Add(TileViewItemElement3)
        Me.TileView1.TileTemplate.Add(TileViewItemElement4)
        Me.TileView1.TileTemplate.Add(TileViewItemElement5)
        '
        'colid1
        '
        Me.colid1.FieldName = "id"
        Me.colid1.Name = "colid1"
        Me.colid1.Visible = True
        Me.colid1.VisibleIndex = 0
        '
        'colType1
        '
        Me.colType1.FieldName = "Type"
        Me.colType1.Name = "colType1"
        Me.colType1.Visible = True
        Me.colType1.VisibleIndex = 3
        '
        'GridColumn4
        '
        Me.GridColumn4.FieldName = "HSN/SAC"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        '
        'GridColumn5
        '
        Me.GridColumn5.FieldName = "HSN/SAC Detail"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        '
        'colIGST1
        '
        Me.colIGST1.FieldName = "IGST"
        Me.colIGST1.Name = "colIGST1"
        Me.colIGST1.Visible = True
        Me.colIGST1.VisibleIndex = 6
        '
        'colSGST1
        '
        Me.colSGST1.FieldName = "SGST"
        Me.colSGST1.Name = "colSGST1"
        Me.colSGST1.Visible = True
        Me.colSGST1.VisibleIndex = 7
        '
        'colCGST1
        '
        Me.colCGST1.FieldName = "CGST"
        Me.colCGST1.Name = "colCGST1"
        Me.colCGST1.Visible = True
        Me.colCGST1.VisibleIndex = 8
        '
        'colCESS1
        '
        Me.colCESS1.FieldName = "CESS"
        Me.colCESS1.Name = "colCESS1"
        Me.colCESS1.Visible = True
        Me.colCESS1.VisibleIndex = 9
        '
        'GridColumn6
        '
        Me.GridColumn6.FieldName = "SKU/Barcode"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 10
        '
        'colCost
        '
        Me.colCost.FieldName = "Cost"
        Me.colCost.Name = "colCost"
        Me.colCost.Visible = True
        Me.colCost.VisibleIndex = 11
        '
        'colLowStockAlert
        '
        Me.colLowStockAlert.FieldName = "Low Stock Alert"
        Me.colLowStockAlert.Name = "colLowStockAlert"
        Me.colLowStockAlert.Visible = True
        Me.colLowStockAlert.VisibleIndex = 12
        '
        'colGetOrderOnAlert
        '
        Me.colGetOrderOnAlert.FieldName = "Get Order On Alert"
        Me.colGetOrderOnAlert.Name = "colGetOrderOnAlert"
        Me.colGetOrderOnAlert.Visible = True
        Me.colGetOrderOnAlert.VisibleIndex = 13
        '
        'colPurchasePrice
        '
        Me.colPurchasePrice.FieldName = "Purchase Price"
        Me.colPurchasePrice.Name = "colPurchasePrice"
        Me.colPurchasePrice.Visible = True
        Me.colPurchasePrice.VisibleIndex = 15
        '
        'colMeasure
        '
        Me.colMeasure.FieldName = "Measure"
        Me.colMeasure.Name = "colMeasure"
        Me.colMeasure.Visible = True
        Me.colMeasure.VisibleIndex = 16
        '
        'colDiscount
        '
        Me.colDiscount.FieldName = "Discount"
        Me.colDiscount.Name = "colDiscount"
        Me.colDiscount.Visible = True
        Me.colDiscount.VisibleIndex = 17
        '
        'colDescription1
        '
        Me.colDescription1.FieldName = "Description"
        Me.colDescription1.Name = "colDescription1"
        Me.colDescription1.Visible = True
        Me.colDescription1.VisibleIndex = 18
        '
        'colCompanyCode1
        '
        Me.colCompanyCode1.FieldName = "Company Code"
        Me.colCompanyCode1.Name = "colCompanyCode1"
        Me.colCompanyCode1.Visible = True
        Me.colCompanyCode1.VisibleIndex = 19
        '
        'colExpireDate
        '
        Me.colExpireDate.FieldName = "ExpireDate"
        Me.colExpireDate.Name = "colExpireDate"
        Me.colExpireDate.Visible = True
        Me.colExpireDate.VisibleIndex = 20
        '
        'colGroup
        '
        Me.colGroup.FieldName = "Group"
        Me.colGroup.Name = "colGroup"
        Me.colGroup.Visible = True
        Me.colGroup.VisibleIndex = 21
        '
        'colSendSMSOnLowStock
        '
        Me.colSendSMSOnLowStock.FieldName = "Send SMS On Low Stock"
        Me.colSendSMSOnLowStock.Name = "colSendSMSOnLowStock"
        Me.colSendSMSOnLowStock.Visible = True
        Me.colSendSMSOnLowStock.VisibleIndex = 22
        '
        'colSellIncludeTax
        '
        Me.colSellIncludeTax.FieldName = "Sell Include Tax"
        Me.colSellIncludeTax.Name = "colSellIncludeTax"
        Me.colSellIncludeTax.Visible = True
        Me.colSellIncludeTax.VisibleIndex = 23
        '
        'colPurchaseIncludeTax
        '
        Me.colPurchaseIncludeTax.FieldName = "Purchase Include Tax"
        Me.colPurchaseIncludeTax.Name = "colPurchaseIncludeTax"
        Me.colPurchaseIncludeTax.Visible = True
        Me.colPurchaseIncludeTax.VisibleIndex = 24
        '
        'colStatus
        '
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 25
        '
        'colProductType
        '
        Me.colProductType.FieldName = "Product Type"
        Me.colProductType.Name = "colProductType"
        Me.colProductType.Visible = True
        Me.colProductType.VisibleIndex = 26
        '
        'colBrand
        '
        Me.colBrand.FieldName = "Brand"
        Me.colBrand.Name = "colBrand"
        Me.colBrand.Visible = True
        Me.colBrand.VisibleIndex = 27
        '
        'colTag
        '
        Me.colTag.FieldName = "Tag"
        Me.colTag.Name = "colTag"
        Me.colTag.Visible = True
        Me.colTag.VisibleIndex = 28
        '
        'colVariantType
        '
        Me.colVariantType.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colVariantType.FieldName = "Variant Type"
        Me.colVariantType.Name = "colVariantType"
        Me.colVariantType.Visible = True
        Me.colVariantType.VisibleIndex = 29
        '
        'colVariantName
        '
        Me.colVariantName.FieldName = "Variant Name"
        Me.colVariantName.Name = "colVariantName"
        Me.colVariantName.Visible = True
        Me.colVariantName.VisibleIndex = 30
        '
        'colFindKey
        '
        Me.colFindKey.FieldName = "Find Key"
        Me.colFindKey.Name = "colFindKey"
        Me.colFindKey.Visible = True
        Me.colFindKey.VisibleIndex = 31
        '
        'colHilightTag
        '
        Me.colHilightTag.FieldName = "Hilight Tag"
        Me.colHilightTag.Name = "colHilightTag"
        Me.colHilightTag.Visible = True
        Me.colHilightTag.VisibleIndex = 32
        '
        'colRateEditable
        '
        Me.colRateEditable.FieldName = "RateEditable"
        Me.colRateEditable.Name = "colRateEditable"
        Me.colRateEditable.Visible = True
        Me.colRateEditable.VisibleIndex = 33
        '
        'colAskWeight
        '
        Me.colAskWeight.FieldName = "AskWeight"
        Me.colAskWeight.Name = "colAskWeight"
        Me.colAskWeight.Visible = True
        Me.colAskWeight.VisibleIndex = 34
        '
        'colWeight
        '
        Me.colWeight.FieldName = "Weight"
        Me.colWeight.Name = "colWeight"
        Me.colWeight.Visible = True
        Me.colWeight.VisibleIndex = 35
        '
        'PanelControl16
        '
        Me.PanelControl16.Controls.Add(Me.GridLookUpEdit4)
        Me.PanelControl16.Controls.Add(Me.GridLookUpEdit2)
        Me.PanelControl16.Controls.Add(Me.GridLookUpEdit3)
        Me.PanelControl16.Controls.Add(Me.SeparatorControl13)
        Me.PanelControl16.Controls.Add(Me.GridLookUpEdit7)
        Me.PanelControl16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl16.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(604, 40)
        Me.PanelControl16.TabIndex = 0
        '
        'GridLookUpEdit4
        '
        Me.GridLookUpEdit4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridLookUpEdit4.Location = New System.Drawing.Point(504, 5)
        Me.GridLookUpEdit4.Name = "GridLookUpEdit4"
        Me.GridLookUpEdit4.Properties.AllowFocused = False
        Me.GridLookUpEdit4.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLookUpEdit4.Properties.Appearance.Options.UseFont = True
        Me.GridLookUpEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridLookUpEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.GridLookUpEdit4.Properties.ContextImage = My.Resources.Resources.Tag_Window_16px
        Me.GridLookUpEdit4.Properties.DataSource = Me.TagBindingSource
        Me.GridLookUpEdit4.Properties.DisplayMember = "Name"
        Me.GridLookUpEdit4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridLookUpEdit4.Properties.NullText = "Tag..."
        Me.GridLookUpEdit4.Properties.ShowPopupShadow = False
        Me.GridLookUpEdit4.Properties.ValueMember = "id"
        Me.GridLookUpEdit4.Properties.View = Me.GridView2
        Me.GridLookUpEdit4.Size = New System.Drawing.Size(92, 26)
        Me.GridLookUpEdit4.TabIndex = 18
        '
        'TagBindingSource
        '
        Me.TagBindingSource.DataMember = "Tag"
        Me.TagBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'GridView2
        '
        Me.GridView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colName2})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowColumnHeaders = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colName2
        '
        Me.colName2.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colName2.AppearanceCell.Options.UseFont = True
        Me.colName2.FieldName = "Name"
        Me.colName2.Name = "colName2"
        Me.colName2.Visible = True
        Me.colName2.VisibleIndex = 0
        '
        'GridLookUpEdit2
        '
        Me.GridLookUpEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridLookUpEdit2.Location = New System.Drawing.Point(391, 5)
        Me.GridLookUpEdit2.Name = "GridLookUpEdit2"
        Me.GridLookUpEdit2.Properties.AllowFocused = False
        Me.GridLookUpEdit2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLookUpEdit2.Properties.Appearance.Options.UseFont = True
        Me.GridLookUpEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridLookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.GridLookUpEdit2.Properties.ContextImage = My.Resources.Resources.Star_Filled_16px
        Me.GridLookUpEdit2.Properties.DataSource = Me.BrandBindingSource
        Me.GridLookUpEdit2.Properties.DisplayMember = "Name"
        Me.GridLookUpEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridLookUpEdit2.Properties.NullText = "Brand..."
        Me.GridLookUpEdit2.Properties.ShowPopupShadow = False
        Me.GridLookUpEdit2.Properties.ValueMember = "id"
        Me.GridLookUpEdit2.Properties.View = Me.GridLookUpEdit2View
        Me.GridLookUpEdit2.Size = New System.Drawing.Size(106, 26)
        Me.GridLookUpEdit2.TabIndex = 17
        '
        'BrandBindingSource
        '
        Me.BrandBindingSource.DataMember = "Brand"
        Me.BrandBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'GridLookUpEdit2View
        '
        Me.GridLookUpEdit2View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridLookUpEdit2View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colName1, Me.colid3})
        Me.GridLookUpEdit2View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEdit2View.Name = "GridLookUpEdit2View"
        Me.GridLookUpEdit2View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEdit2View.OptionsView.ShowColumnHeaders = False
        Me.GridLookUpEdit2View.OptionsView.ShowGroupPanel = False
        '
        'colName1
        '
        Me.colName1.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colName1.AppearanceCell.Options.UseFont = True
        Me.colName1.FieldName = "Name"
        Me.colName1.Name = "colName1"
        Me.colName1.Visible = True
        Me.colName1.VisibleIndex = 0
        '
        'colid3
        '
        Me.colid3.FieldName = "id"
        Me.colid3.Name = "colid3"
        '
        'GridLookUpEdit3
        '
        Me.GridLookUpEdit3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridLookUpEdit3.Location = New System.Drawing.Point(10, 5)
        Me.GridLookUpEdit3.Name = "GridLookUpEdit3"
        Me.GridLookUpEdit3.Properties.AllowFocused = False
        Me.GridLookUpEdit3.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLookUpEdit3.Properties.Appearance.Options.UseFont = True
        Me.GridLookUpEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridLookUpEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.GridLookUpEdit3.Properties.ContextImage = My.Resources.Resources.Hierarchy_16px
        Me.GridLookUpEdit3.Properties.DataSource = Me.ProductTypeBindingSource
        Me.GridLookUpEdit3.Properties.DisplayMember = "Name"
        Me.GridLookUpEdit3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridLookUpEdit3.Properties.NullText = "Category..."
        Me.GridLookUpEdit3.Properties.ShowPopupShadow = False
        Me.GridLookUpEdit3.Properties.ValueMember = "id"
        Me.GridLookUpEdit3.Properties.View = Me.GridView1
        Me.GridLookUpEdit3.Size = New System.Drawing.Size(374, 26)
        Me.GridLookUpEdit3.TabIndex = 16
        '
        'ProductTypeBindingSource
        '
        Me.ProductTypeBindingSource.DataMember = "Product Type"
        Me.ProductTypeBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'GridView1
        '
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colName, Me.colid2})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowColumnHeaders = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colName
        '
        Me.colName.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colName.AppearanceCell.Options.UseFont = True
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
        '
        'colid2
        '
        Me.colid2.FieldName = "id"
        Me.colid2.Name = "colid2"
        '
        'SeparatorControl13
        '
        Me.SeparatorControl13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl13.LineColor = System.Drawing.Color.OrangeRed
        Me.SeparatorControl13.Location = New System.Drawing.Point(5, 29)
        Me.SeparatorControl13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SeparatorControl13.Name = "SeparatorControl13"
        Me.SeparatorControl13.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl13.Size = New System.Drawing.Size(595, 6)
        Me.SeparatorControl13.TabIndex = 15
        '
        'GridLookUpEdit7
        '
        Me.GridLookUpEdit7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridLookUpEdit7.Location = New System.Drawing.Point(775, 5)
        Me.GridLookUpEdit7.Name = "GridLookUpEdit7"
        Me.GridLookUpEdit7.Properties.AllowFocused = False
        Me.GridLookUpEdit7.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLookUpEdit7.Properties.Appearance.Options.UseFont = True
        Me.GridLookUpEdit7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridLookUpEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.GridLookUpEdit7.Properties.ContextImage = My.Resources.Resources.Tag_Window_16px
        Me.GridLookUpEdit7.Properties.DataSource = Me.TagBindingSource
        Me.GridLookUpEdit7.Properties.DisplayMember = "Name"
        Me.GridLookUpEdit7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridLookUpEdit7.Properties.NullText = "Tag..."
        Me.GridLookUpEdit7.Properties.ShowPopupShadow = False
        Me.GridLookUpEdit7.Properties.ValueMember = "id"
        Me.GridLookUpEdit7.Properties.View = Me.GridView8
        Me.GridLookUpEdit7.Size = New System.Drawing.Size(104, 26)
        Me.GridLookUpEdit7.TabIndex = 6
        '
        'GridView8
        '
        Me.GridView8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView8.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn16})
        Me.GridView8.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView8.Name = "GridView8"
        Me.GridView8.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView8.OptionsView.ShowColumnHeaders = False
        Me.GridView8.OptionsView.ShowGroupPanel = False
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn16.AppearanceCell.Options.UseFont = True
        Me.GridColumn16.FieldName = "Name"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 0
        '
        'PanelControl14
        '
        Me.PanelControl14.Controls.Add(Me.GridControl5)
        Me.PanelControl14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl14.Location = New System.Drawing.Point(2, 306)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(608, 220)
        Me.PanelControl14.TabIndex = 2
        '
        'GridControl5
        '
        Me.GridControl5.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridControl5.DataSource = Me.ItemGroupBindingSource
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Location = New System.Drawing.Point(2, 2)
        Me.GridControl5.MainView = Me.TileView2
        Me.GridControl5.MenuManager = Me.BarManager1
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.Size = New System.Drawing.Size(604, 216)
        Me.GridControl5.TabIndex = 1
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView2})
        '
        'ItemGroupBindingSource
        '
        Me.ItemGroupBindingSource.DataMember = "Item Group"
        Me.ItemGroupBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'TileView2
        '
        Me.TileView2.Appearance.ItemNormal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TileView2.Appearance.ItemNormal.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TileView2.Appearance.ItemNormal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileView2.Appearance.ItemNormal.ForeColor = System.Drawing.Color.Green
        Me.TileView2.Appearance.ItemNormal.Options.UseBackColor = True
        Me.TileView2.Appearance.ItemNormal.Options.UseFont = True
        Me.TileView2.Appearance.ItemNormal.Options.UseForeColor = True
        Me.TileView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TileView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid4, Me.colGroupName, Me.colCompanyCode2})
        Me.TileView2.GridControl = Me.GridControl5
        Me.TileView2.Name = "TileView2"
        Me.TileView2.OptionsTiles.AllowItemHover = True
        Me.TileView2.OptionsTiles.HighlightFocusedTileOnGridLoad = True
        Me.TileView2.OptionsTiles.ItemSize = New System.Drawing.Size(120, 50)
        Me.TileView2.OptionsTiles.Padding = New System.Windows.Forms.Padding(10, -50, 10, 10)
        Me.TileView2.OptionsTiles.RowCount = 4
        Me.TileView2.OptionsTiles.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileView2.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        Me.TileView2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        '
        'TileViewItemElement6
        '
        TileViewItemElement6.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement6.Appearance.Hovered.Options.UseFont = True
        TileViewItemElement6.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement6.Appearance.Normal.Options.UseFont = True
        TileViewItemElement6.Appearance.Normal.Options.UseTextOptions = True
        TileViewItemElement6.Appearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TileViewItemElement6.Appearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement6.Appearance.Pressed.Options.UseFont = True
        TileViewItemElement6.Appearance.Selected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement6.Appearance.Selected.Options.UseFont = True
        TileViewItemElement6.Column = Me.colGroupName
        TileViewItemElement6.Text = "colGroupName"
        TileViewItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Me.TileView2.TileTemplate.Add(TileViewItemElement6)
        '
        'colid4
        '
        Me.colid4.FieldName = "id"
        Me.colid4.Name = "colid4"
        '
        'colCompanyCode2
        '
        Me.colCompanyCode2.FieldName = "Company Code"
        Me.colCompanyCode2.Name = "colCompanyCode2"
        '
        'PanelControl17
        '
        Me.PanelControl17.Controls.Add(Me.TextEdit1)
        Me.PanelControl17.Controls.Add(Me.PictureEdit3)
        Me.PanelControl17.Controls.Add(Me.PictureEdit7)
        Me.PanelControl17.Controls.Add(Me.SeparatorControl15)
        Me.PanelControl17.Controls.Add(Me.GridLookUpEdit5)
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl17.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(608, 45)
        Me.PanelControl17.TabIndex = 0
        '
        'TextEdit1
        '
        Me.TextEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit1.Location = New System.Drawing.Point(469, 8)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit1.Properties.NullText = "Search..."
        Me.TextEdit1.Size = New System.Drawing.Size(132, 26)
        Me.TextEdit1.TabIndex = 24
        '
        'PictureEdit3
        '
        Me.PictureEdit3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit3.Location = New System.Drawing.Point(443, 14)
        Me.PictureEdit3.Name = "PictureEdit3"
        Me.PictureEdit3.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.PictureEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit3.Properties.ShowZoomSubMenu = DevExpress.Utils.DefaultBoolean.[True]
        Me.PictureEdit3.Size = New System.Drawing.Size(22, 16)
        Me.PictureEdit3.TabIndex = 22
        '
        'PictureEdit7
        '
        Me.PictureEdit7.Location = New System.Drawing.Point(8, 14)
        Me.PictureEdit7.Name = "PictureEdit7"
        Me.PictureEdit7.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.PictureEdit7.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit7.Properties.ShowMenu = False
        Me.PictureEdit7.Size = New System.Drawing.Size(16, 16)
        Me.PictureEdit7.TabIndex = 12
        '
        'SeparatorControl15
        '
        Me.SeparatorControl15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl15.LineColor = System.Drawing.Color.OrangeRed
        Me.SeparatorControl15.Location = New System.Drawing.Point(3, 30)
        Me.SeparatorControl15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SeparatorControl15.Name = "SeparatorControl15"
        Me.SeparatorControl15.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl15.Size = New System.Drawing.Size(602, 6)
        Me.SeparatorControl15.TabIndex = 11
        '
        'GridLookUpEdit5
        '
        Me.GridLookUpEdit5.Location = New System.Drawing.Point(30, 5)
        Me.GridLookUpEdit5.Name = "GridLookUpEdit5"
        Me.GridLookUpEdit5.Properties.AllowFocused = False
        Me.GridLookUpEdit5.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLookUpEdit5.Properties.Appearance.Options.UseFont = True
        Me.GridLookUpEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridLookUpEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.GridLookUpEdit5.Properties.DataSource = Me.SuppleirBindingSource
        Me.GridLookUpEdit5.Properties.DisplayMember = "Name"
        Me.GridLookUpEdit5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridLookUpEdit5.Properties.NullText = "Supplier..."
        Me.GridLookUpEdit5.Properties.ShowPopupShadow = False
        Me.GridLookUpEdit5.Properties.ValueMember = "id"
        Me.GridLookUpEdit5.Properties.View = Me.GridView10
        Me.GridLookUpEdit5.Size = New System.Drawing.Size(562, 26)
        Me.GridLookUpEdit5.TabIndex = 9
        '
        'GridView10
        '
        Me.GridView10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView10.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colName4})
        Me.GridView10.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView10.Name = "GridView10"
        Me.GridView10.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView10.OptionsView.ShowColumnHeaders = False
        Me.GridView10.OptionsView.ShowGroupPanel = False
        '
        'colName4
        '
        Me.colName4.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colName4.AppearanceCell.Options.UseFont = True
        Me.colName4.FieldName = "Name"
        Me.colName4.Name = "colName4"
        Me.colName4.Visible = True
        Me.colName4.VisibleIndex = 0
        '
        'frmPOSMain1
        '
        Me.Appearance.Options.UseFont = True
        Me.Appearance.Options.UseTextOptions = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1600, 864)
        Me.Location = New System.Drawing.Point(-3, -32)
        Me.Name = "frmPOSMain1"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl16.ResumeLayout(False)
        CType(Me.GridLookUpEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrandBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuppleirBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
