Partial Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPOSMain))
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim QueryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim TileViewItemElement1 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement2 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement3 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim GridLevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.BehaviorManager2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlDueAmount.SuspendLayout()
        CType(Me.txtTAmout.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCashAmount1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChangeAmount1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnlwebcam.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.ComboBoxEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkDeleteUploadFile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlImageDetected.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.CheckEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ItemName6
        '
        Me.ItemName6.FieldName = "Item Name"
        Me.ItemName6.Name = "ItemName6"
        Me.ItemName6.OptionsColumn.AllowEdit = False
        Me.ItemName6.OptionsColumn.ReadOnly = True
        Me.ItemName6.Visible = True
        Me.ItemName6.VisibleIndex = 2
        '
        'CreditDebit6
        '
        Me.CreditDebit6.Caption = "CreditDebit"
        Me.CreditDebit6.FieldName = "CreditDebit"
        Me.CreditDebit6.Name = "CreditDebit6"
        Me.CreditDebit6.Visible = True
        Me.CreditDebit6.VisibleIndex = 36
        '
        'SellingPrice6
        '
        Me.SellingPrice6.FieldName = "Selling Price"
        Me.SellingPrice6.Name = "SellingPrice6"
        Me.SellingPrice6.Visible = True
        Me.SellingPrice6.VisibleIndex = 14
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
        'ColCreditDebit
        '
        Me.ColCreditDebit.Caption = "CreditDebit"
        Me.ColCreditDebit.FieldName = "CreditDebit"
        Me.ColCreditDebit.Name = "ColCreditDebit"
        Me.ColCreditDebit.Visible = True
        Me.ColCreditDebit.VisibleIndex = 36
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
        'ColCreditDebit2
        '
        Me.ColCreditDebit2.Caption = "CreditDebit"
        Me.ColCreditDebit2.FieldName = "CreditDebit"
        Me.ColCreditDebit2.Name = "ColCreditDebit2"
        Me.ColCreditDebit2.Visible = True
        Me.ColCreditDebit2.VisibleIndex = 36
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
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("RepositoryItemButtonEdit1.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit1.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        Me.RepositoryItemButtonEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'RepositoryItemButtonEdit2
        '
        Me.RepositoryItemButtonEdit2.Appearance.Image = CType(resources.GetObject("RepositoryItemButtonEdit2.Appearance.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit2.Appearance.Options.UseImage = True
        Me.RepositoryItemButtonEdit2.AutoHeight = False
        Me.RepositoryItemButtonEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("RepositoryItemButtonEdit2.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit2.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit2.Name = "RepositoryItemButtonEdit2"
        Me.RepositoryItemButtonEdit2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'RepositoryItemButtonEdit3
        '
        Me.RepositoryItemButtonEdit3.AutoHeight = False
        SerializableAppearanceObject6.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject6.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject6.Options.UseFont = True
        SerializableAppearanceObject6.Options.UseForeColor = True
        SerializableAppearanceObject10.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject10.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject10.Options.UseFont = True
        SerializableAppearanceObject10.Options.UseForeColor = True
        SerializableAppearanceObject11.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject11.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject11.Options.UseFont = True
        SerializableAppearanceObject11.Options.UseForeColor = True
        SerializableAppearanceObject12.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject12.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject12.Options.UseFont = True
        SerializableAppearanceObject12.Options.UseForeColor = True
        Me.RepositoryItemButtonEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "D", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleLeft, CType(resources.GetObject("RepositoryItemButtonEdit3.Buttons"), System.Drawing.Image), "", New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject6, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit3.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit3.Name = "RepositoryItemButtonEdit3"
        Me.RepositoryItemButtonEdit3.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.DisplayMember = "Type"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "id"
        '
        'StyleController1
        '
        Me.StyleController1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StyleController1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StyleController1.Appearance.Options.UseBackColor = True
        Me.StyleController1.Appearance.Options.UseFont = True
        Me.StyleController1.AppearanceFocused.BackColor = System.Drawing.Color.Gainsboro
        Me.StyleController1.AppearanceFocused.Options.UseBackColor = True
        Me.StyleController1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        '
        'SaleInvoiceItemListBindingSource
        '
        Me.SaleInvoiceItemListBindingSource.DataMember = "Sale Invoice Item List"
        Me.SaleInvoiceItemListBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'BarManager3
        '
        Me.BarManager3.DockControls.Add(Me.barDockControlTop)
        Me.BarManager3.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager3.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager3.DockControls.Add(Me.barDockControlRight)
        Me.BarManager3.DockManager = Me.DockManager1
        Me.BarManager3.Form = Me
        Me.BarManager3.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.btnCurrentSms, Me.btnClosingSms, Me.btnCurrentEmail, Me.btnClosingEmail, Me.BarButtonItem5, Me.btnTodaySales, Me.btnCashCounter, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11})
        Me.BarManager3.MaxItemId = 18
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager3
        Me.barDockControlTop.Size = New System.Drawing.Size(1475, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 643)
        Me.barDockControlBottom.Manager = Me.BarManager3
        Me.barDockControlBottom.Size = New System.Drawing.Size(1475, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager3
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 643)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1475, 0)
        Me.barDockControlRight.Manager = Me.BarManager3
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 643)
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BarManager3
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel2})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'DockPanel2
        '
        Me.DockPanel2.Appearance.BackColor = System.Drawing.Color.OrangeRed
        Me.DockPanel2.Appearance.BorderColor = System.Drawing.Color.OrangeRed
        Me.DockPanel2.Appearance.Options.UseBackColor = True
        Me.DockPanel2.Appearance.Options.UseBorderColor = True
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel2.ID = New System.Guid("491b65ea-752f-4bb4-bea0-c78f5a4d0111")
        Me.DockPanel2.Location = New System.Drawing.Point(855, 0)
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Options.ResizeDirection = DevExpress.XtraBars.Docking.Helpers.ResizeDirection.EastWest
        Me.DockPanel2.Options.ShowCloseButton = False
        Me.DockPanel2.OriginalSize = New System.Drawing.Size(620, 200)
        Me.DockPanel2.Size = New System.Drawing.Size(620, 643)
        Me.DockPanel2.Text = "Search"
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.PanelControl12)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(4, 38)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(612, 601)
        Me.DockPanel2_Container.TabIndex = 0
        '
        'PanelControl12
        '
        Me.PanelControl12.Controls.Add(Me.PanelControl15)
        Me.PanelControl12.Controls.Add(Me.PanelControl14)
        Me.PanelControl12.Controls.Add(Me.PanelControl17)
        Me.PanelControl12.Controls.Add(Me.PanelControl13)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl12.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(612, 601)
        Me.PanelControl12.TabIndex = 22
        '
        'PanelControl15
        '
        Me.PanelControl15.Controls.Add(Me.GridControl9)
        Me.PanelControl15.Controls.Add(Me.GridControl8)
        Me.PanelControl15.Controls.Add(Me.GridControl7)
        Me.PanelControl15.Controls.Add(Me.GridControl6)
        Me.PanelControl15.Controls.Add(Me.GridControl1)
        Me.PanelControl15.Controls.Add(Me.PanelControl16)
        Me.PanelControl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl15.Location = New System.Drawing.Point(2, 47)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(608, 239)
        Me.PanelControl15.TabIndex = 1
        '
        'GridControl9
        '
        Me.GridControl9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl9.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridControl9.DataMember = "Item"
        Me.GridControl9.DataSource = Me.SqlDataSource2
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl9.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl9.Location = New System.Drawing.Point(2, 25)
        Me.GridControl9.MainView = Me.TileView6
        Me.GridControl9.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl9.Name = "GridControl9"
        Me.GridControl9.Padding = New System.Windows.Forms.Padding(10)
        Me.GridControl9.Size = New System.Drawing.Size(604, 190)
        Me.GridControl9.TabIndex = 14
        Me.GridControl9.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView6})
        Me.GridControl9.Visible = False
        '
        'SqlDataSource2
        '
        Me.SqlDataSource2.ConnectionName = "JalteNix.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource2.Name = "SqlDataSource2"
        '
        'CustomSqlQuery1
        '
        CustomSqlQuery1.Name = "Item"
        QueryParameter1.Name = "Parameter1"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "0"
        QueryParameter2.Name = "Parameter2"
        QueryParameter2.Type = GetType(Boolean)
        QueryParameter2.ValueInfo = "False"
        CustomSqlQuery1.Parameters.Add(QueryParameter1)
        CustomSqlQuery1.Parameters.Add(QueryParameter2)
        CustomSqlQuery1.Sql = resources.GetString("CustomSqlQuery1.Sql")
        Me.SqlDataSource2.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1})
        Me.SqlDataSource2.ResultSchemaSerializable = resources.GetString("SqlDataSource2.ResultSchemaSerializable")
        '
        'TileView6
        '
        Me.TileView6.Appearance.EmptySpace.BackColor = System.Drawing.Color.White
        Me.TileView6.Appearance.EmptySpace.Options.UseBackColor = True
        Me.TileView6.Appearance.ItemHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TileView6.Appearance.ItemHovered.Options.UseBackColor = True
        Me.TileView6.Appearance.ItemNormal.BackColor = System.Drawing.Color.Linen
        Me.TileView6.Appearance.ItemNormal.Options.UseBackColor = True
        Me.TileView6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TileView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.id6, Me.ItemName6, Me.Type6, Me.HSNSAC6, Me.HSNSACDetail6, Me.IGST6, Me.SGST6, Me.CGST6, Me.CESS6, Me.SKUBarcode6, Me.Cost6, Me.LowStockAlert6, Me.GetOrderOnAlert6, Me.SellingPrice6, Me.PurchasePrice6, Me.Measure6, Me.Discount6, Me.Description6, Me.CompanyCode6, Me.ExpireDate6, Me.Group6, Me.SendSMSOnLowStock6, Me.SellIncludeTax6, Me.PurchaseIncludeTax6, Me.Status6, Me.ProductType6, Me.Brand6, Me.Tag6, Me.VariantType6, Me.VariantName6, Me.FindKey6, Me.Image6, Me.HilightTag6, Me.RateEditable6, Me.AskWeight6, Me.Weight6, Me.CreditDebit6, Me.GujaratiName6})
        Me.TileView6.ColumnSet.GroupColumn = Me.VariantName6
        Me.TileView6.GridControl = Me.GridControl9
        Me.TileView6.Name = "TileView6"
        Me.TileView6.OptionsTiles.AllowItemHover = True
        Me.TileView6.OptionsTiles.ColumnCount = 3
        Me.TileView6.OptionsTiles.HighlightFocusedTileOnGridLoad = True
        Me.TileView6.OptionsTiles.IndentBetweenGroups = 20
        Me.TileView6.OptionsTiles.ItemSize = New System.Drawing.Size(180, 70)
        Me.TileView6.OptionsTiles.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TileView6.OptionsTiles.Padding = New System.Windows.Forms.Padding(0, -30, -10, 10)
        Me.TileView6.OptionsTiles.RowCount = 0
        Me.TileView6.OptionsTiles.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollBar
        Me.TileView6.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateFocusedItem
        Me.TileView6.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.TileView6.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.VariantName6, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'TileViewItemElement1
        '
        TileViewItemElement1.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement1.Appearance.Hovered.Options.UseFont = True
        TileViewItemElement1.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement1.Appearance.Normal.Options.UseFont = True
        TileViewItemElement1.Appearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement1.Appearance.Pressed.Options.UseFont = True
        TileViewItemElement1.Appearance.Selected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement1.Appearance.Selected.Options.UseFont = True
        TileViewItemElement1.Column = Me.ItemName6
        TileViewItemElement1.Text = "TileViewColumn74"
        TileViewItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        '
        'TileViewItemElement2
        '
        TileViewItemElement2.AnchorAlignment = DevExpress.Utils.AnchorAlignment.Bottom
        TileViewItemElement2.AnchorElementIndex = 0
        TileViewItemElement2.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileViewItemElement2.Appearance.Hovered.Options.UseFont = True
        TileViewItemElement2.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileViewItemElement2.Appearance.Normal.Options.UseFont = True
        TileViewItemElement2.Appearance.Pressed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileViewItemElement2.Appearance.Pressed.Options.UseFont = True
        TileViewItemElement2.Appearance.Selected.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileViewItemElement2.Appearance.Selected.Options.UseFont = True
        TileViewItemElement2.Column = Me.CreditDebit6
        TileViewItemElement2.Text = "ColCreditDebit"
        TileViewItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleLeft
        '
        'TileViewItemElement3
        '
        TileViewItemElement3.AnchorAlignment = DevExpress.Utils.AnchorAlignment.Right
        TileViewItemElement3.AnchorElementIndex = 1
        TileViewItemElement3.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement3.Appearance.Hovered.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TileViewItemElement3.Appearance.Hovered.Options.UseFont = True
        TileViewItemElement3.Appearance.Hovered.Options.UseForeColor = True
        TileViewItemElement3.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TileViewItemElement3.Appearance.Normal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TileViewItemElement3.Appearance.Normal.Options.UseFont = True
        TileViewItemElement3.Appearance.Normal.Options.UseForeColor = True
        TileViewItemElement3.Appearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TileViewItemElement3.Appearance.Pressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TileViewItemElement3.Appearance.Pressed.Options.UseFont = True
        TileViewItemElement3.Appearance.Pressed.Options.UseForeColor = True
        TileViewItemElement3.Appearance.Selected.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TileViewItemElement3.Appearance.Selected.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TileViewItemElement3.Appearance.Selected.Options.UseFont = True
        TileViewItemElement3.Appearance.Selected.Options.UseForeColor = True
        TileViewItemElement3.Column = Me.SellingPrice6
        TileViewItemElement3.Text = "TileViewColumn86"
        TileViewItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileView6.TileTemplate.Add(TileViewItemElement1)
        Me.TileView6.TileTemplate.Add(TileViewItemElement2)
        Me.TileView6.TileTemplate.Add(TileViewItemElement3)
        '
        'id6
        '
        Me.id6.FieldName = "id"
        Me.id6.Name = "id6"
        Me.id6.Visible = True
        Me.id6.VisibleIndex = 0
        '
        'Type6
        '
        Me.Type6.FieldName = "Type"
        Me.Type6.Name = "Type6"
        Me.Type6.Visible = True
        Me.Type6.VisibleIndex = 3
        '
        'HSNSAC6
        '
        Me.HSNSAC6.FieldName = "HSN/SAC"
        Me.HSNSAC6.Name = "HSNSAC6"
        Me.HSNSAC6.Visible = True
        Me.HSNSAC6.VisibleIndex = 4
        '
        'HSNSACDetail6
        '
        Me.HSNSACDetail6.FieldName = "HSN/SAC Detail"
        Me.HSNSACDetail6.Name = "HSNSACDetail6"
        Me.HSNSACDetail6.Visible = True
        Me.HSNSACDetail6.VisibleIndex = 5
        '
        'IGST6
        '
        Me.IGST6.FieldName = "IGST"
        Me.IGST6.Name = "IGST6"
        Me.IGST6.Visible = True
        Me.IGST6.VisibleIndex = 6
        '
        'SGST6
        '
        Me.SGST6.FieldName = "SGST"
        Me.SGST6.Name = "SGST6"
        Me.SGST6.Visible = True
        Me.SGST6.VisibleIndex = 7
        '
        'CGST6
        '
        Me.CGST6.FieldName = "CGST"
        Me.CGST6.Name = "CGST6"
        Me.CGST6.Visible = True
        Me.CGST6.VisibleIndex = 8
        '
        'CESS6
        '
        Me.CESS6.FieldName = "CESS"
        Me.CESS6.Name = "CESS6"
        Me.CESS6.Visible = True
        Me.CESS6.VisibleIndex = 9
        '
        'SKUBarcode6
        '
        Me.SKUBarcode6.FieldName = "SKU/Barcode"
        Me.SKUBarcode6.Name = "SKUBarcode6"
        Me.SKUBarcode6.Visible = True
        Me.SKUBarcode6.VisibleIndex = 10
        '
        'Cost6
        '
        Me.Cost6.FieldName = "Cost"
        Me.Cost6.Name = "Cost6"
        Me.Cost6.Visible = True
        Me.Cost6.VisibleIndex = 11
        '
        'LowStockAlert6
        '
        Me.LowStockAlert6.FieldName = "Low Stock Alert"
        Me.LowStockAlert6.Name = "LowStockAlert6"
        Me.LowStockAlert6.Visible = True
        Me.LowStockAlert6.VisibleIndex = 12
        '
        'GetOrderOnAlert6
        '
        Me.GetOrderOnAlert6.FieldName = "Get Order On Alert"
        Me.GetOrderOnAlert6.Name = "GetOrderOnAlert6"
        Me.GetOrderOnAlert6.Visible = True
        Me.GetOrderOnAlert6.VisibleIndex = 13
        '
        'PurchasePrice6
        '
        Me.PurchasePrice6.FieldName = "Purchase Price"
        Me.PurchasePrice6.Name = "PurchasePrice6"
        Me.PurchasePrice6.Visible = True
        Me.PurchasePrice6.VisibleIndex = 15
        '
        'Measure6
        '
        Me.Measure6.FieldName = "Measure"
        Me.Measure6.Name = "Measure6"
        Me.Measure6.Visible = True
        Me.Measure6.VisibleIndex = 16
        '
        'Discount6
        '
        Me.Discount6.FieldName = "Discount"
        Me.Discount6.Name = "Discount6"
        Me.Discount6.Visible = True
        Me.Discount6.VisibleIndex = 17
        '
        'Description6
        '
        Me.Description6.FieldName = "Description"
        Me.Description6.Name = "Description6"
        Me.Description6.Visible = True
        Me.Description6.VisibleIndex = 18
        '
        'CompanyCode6
        '
        Me.CompanyCode6.FieldName = "Company Code"
        Me.CompanyCode6.Name = "CompanyCode6"
        Me.CompanyCode6.Visible = True
        Me.CompanyCode6.VisibleIndex = 19
        '
        'ExpireDate6
        '
        Me.ExpireDate6.FieldName = "ExpireDate"
        Me.ExpireDate6.Name = "ExpireDate6"
        Me.ExpireDate6.Visible = True
        Me.ExpireDate6.VisibleIndex = 20
        '
        'Group6
        '
        Me.Group6.FieldName = "Group"
        Me.Group6.Name = "Group6"
        Me.Group6.Visible = True
        Me.Group6.VisibleIndex = 21
        '
        'SendSMSOnLowStock6
        '
        Me.SendSMSOnLowStock6.FieldName = "Send SMS On Low Stock"
        Me.SendSMSOnLowStock6.Name = "SendSMSOnLowStock6"
        Me.SendSMSOnLowStock6.Visible = True
        Me.SendSMSOnLowStock6.VisibleIndex = 22
        '
        'SellIncludeTax6
        '
        Me.SellIncludeTax6.FieldName = "Sell Include Tax"
        Me.SellIncludeTax6.Name = "SellIncludeTax6"
        Me.SellIncludeTax6.Visible = True
        Me.SellIncludeTax6.VisibleIndex = 23
        '
        'PurchaseIncludeTax6
        '
        Me.PurchaseIncludeTax6.FieldName = "Purchase Include Tax"
        Me.PurchaseIncludeTax6.Name = "PurchaseIncludeTax6"
        Me.PurchaseIncludeTax6.Visible = True
        Me.PurchaseIncludeTax6.VisibleIndex = 24
        '
        'Status6
        '
        Me.Status6.FieldName = "Status"
        Me.Status6.Name = "Status6"
        Me.Status6.Visible = True
        Me.Status6.VisibleIndex = 25
        '
        'ProductType6
        '
        Me.ProductType6.FieldName = "Product Type"
        Me.ProductType6.Name = "ProductType6"
        Me.ProductType6.Visible = True
        Me.ProductType6.VisibleIndex = 26
        '
        'Brand6
        '
        Me.Brand6.FieldName = "Brand"
        Me.Brand6.Name = "Brand6"
        Me.Brand6.Visible = True
        Me.Brand6.VisibleIndex = 27
        '
        'Tag6
        '
        Me.Tag6.FieldName = "Tag"
        Me.Tag6.Name = "Tag6"
        Me.Tag6.Visible = True
        Me.Tag6.VisibleIndex = 28
        '
        'VariantType6
        '
        Me.VariantType6.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.VariantType6.FieldName = "Variant Type"
        Me.VariantType6.Name = "VariantType6"
        Me.VariantType6.Visible = True
        Me.VariantType6.VisibleIndex = 29
        '
        'VariantName6
        '
        Me.VariantName6.FieldName = "Variant Name"
        Me.VariantName6.Name = "VariantName6"
        Me.VariantName6.Visible = True
        Me.VariantName6.VisibleIndex = 30
        '
        'FindKey6
        '
        Me.FindKey6.FieldName = "Find Key"
        Me.FindKey6.Name = "FindKey6"
        Me.FindKey6.Visible = True
        Me.FindKey6.VisibleIndex = 31
        '
        'Image6
        '
        Me.Image6.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.Image6.FieldName = "Image"
        Me.Image6.MinWidth = 10
        Me.Image6.Name = "Image6"
        Me.Image6.Visible = True
        Me.Image6.VisibleIndex = 1
        Me.Image6.Width = 1
        '
        'HilightTag6
        '
        Me.HilightTag6.FieldName = "Hilight Tag"
        Me.HilightTag6.Name = "HilightTag6"
        Me.HilightTag6.Visible = True
        Me.HilightTag6.VisibleIndex = 32
        '
        'RateEditable6
        '
        Me.RateEditable6.FieldName = "RateEditable"
        Me.RateEditable6.Name = "RateEditable6"
        Me.RateEditable6.Visible = True
        Me.RateEditable6.VisibleIndex = 33
        '
        'AskWeight6
        '
        Me.AskWeight6.FieldName = "AskWeight"
        Me.AskWeight6.Name = "AskWeight6"
        Me.AskWeight6.Visible = True
        Me.AskWeight6.VisibleIndex = 34
        '
        'Weight6
        '
        Me.Weight6.FieldName = "Weight"
        Me.Weight6.Name = "Weight6"
        Me.Weight6.Visible = True
        Me.Weight6.VisibleIndex = 35
        '
        'GujaratiName6
        '
        Me.GujaratiName6.Caption = "GujaratiName"
        Me.GujaratiName6.FieldName = "GujaratiName"
        Me.GujaratiName6.Name = "GujaratiName6"
        Me.GujaratiName6.OptionsColumn.AllowEdit = False
        Me.GujaratiName6.OptionsColumn.AllowFocus = False
        Me.GujaratiName6.Visible = True
        Me.GujaratiName6.VisibleIndex = 37
        '
        'GridControl8
        '
        Me.GridControl8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl8.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridControl8.DataMember = "Item"
        Me.GridControl8.DataSource = Me.SqlDataSource2
        GridLevelNode2.RelationName = "Level1"
        Me.GridControl8.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode2})
        Me.GridControl8.Location = New System.Drawing.Point(2, 46)
        Me.GridControl8.MainView = Me.TileView5
        Me.GridControl8.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl8.Name = "GridControl8"
        Me.GridControl8.Padding = New System.Windows.Forms.Padding(10)
        Me.GridControl8.Size = New System.Drawing.Size(604, 190)
        Me.GridControl8.TabIndex = 13
        Me.GridControl8.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView5})
        Me.GridControl8.Visible = False
        '
        'TileView5
        '
        Me.TileView5.Appearance.EmptySpace.BackColor = System.Drawing.Color.White
        Me.TileView5.Appearance.EmptySpace.Options.UseBackColor = True
        Me.TileView5.Appearance.ItemHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TileView5.Appearance.ItemHovered.Options.UseBackColor = True
        Me.TileView5.Appearance.ItemNormal.BackColor = System.Drawing.Color.Linen
        Me.TileView5.Appearance.ItemNormal.Options.UseBackColor = True
        Me.TileView5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TileView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.TileViewColumn73, Me.TileViewColumn74, Me.TileViewColumn75, Me.TileViewColumn76, Me.TileViewColumn77, Me.TileViewColumn78, Me.TileViewColumn79, Me.TileViewColumn80, Me.TileViewColumn81, Me.TileViewColumn82, Me.TileViewColumn83, Me.TileViewColumn84, Me.TileViewColumn85, Me.TileViewColumn86, Me.TileViewColumn87, Me.TileViewColumn88, Me.TileViewColumn89, Me.TileViewColumn90, Me.TileViewColumn91, Me.TileViewColumn92, Me.TileViewColumn93, Me.TileViewColumn94, Me.TileViewColumn95, Me.TileViewColumn96, Me.TileViewColumn97, Me.TileViewColumn98, Me.TileViewColumn99, Me.TileViewColumn100, Me.TileViewColumn101, Me.TileViewColumn102, Me.TileViewColumn103, Me.TileViewColumn104, Me.TileViewColumn105, Me.TileViewColumn106, Me.TileViewColumn107, Me.TileViewColumn108, Me.ColCreditDebit, Me.GujaratiName5})
        Me.TileView5.ColumnSet.GroupColumn = Me.TileViewColumn102
        Me.TileView5.GridControl = Me.GridControl8
        Me.TileView5.Name = "TileView5"
        Me.TileView5.OptionsTiles.AllowItemHover = True
        Me.TileView5.OptionsTiles.ColumnCount = 3
        Me.TileView5.OptionsTiles.HighlightFocusedTileOnGridLoad = True
        Me.TileView5.OptionsTiles.IndentBetweenGroups = 20
        Me.TileView5.OptionsTiles.ItemSize = New System.Drawing.Size(180, 70)
        Me.TileView5.OptionsTiles.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TileView5.OptionsTiles.Padding = New System.Windows.Forms.Padding(0, -30, -10, 10)
        Me.TileView5.OptionsTiles.RowCount = 0
        Me.TileView5.OptionsTiles.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollBar
        Me.TileView5.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateFocusedItem
        Me.TileView5.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.TileView5.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.TileViewColumn102, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
    End Sub

End Class
