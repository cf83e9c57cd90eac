<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBusiness_CatAssignPriceList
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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.TblBusinessGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New JalteNix.DrateNex_OfficeDataSet()
        Me.Master_CategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Master_CategoryTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.Master_CategoryTableAdapter()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.TblBusinessGroupTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.tblBusinessGroupTableAdapter()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.Business_CategoryWisePriceListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriceList_CategoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompany_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBusiness_CategoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCounter_Name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBusiness_CatName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriceList_CatName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColDelete = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepDelete = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Business_CategoryWisePriceListTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.Business_CategoryWisePriceListTableAdapter()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBusinessGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Master_CategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Business_CategoryWisePriceListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Location = New System.Drawing.Point(174, 21)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit1.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("GroupName", "Category"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.LookUpEdit1.Properties.DataSource = Me.TblBusinessGroupBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "GroupName"
        Me.LookUpEdit1.Properties.NullText = ""
        Me.LookUpEdit1.Properties.ValueMember = "id"
        Me.LookUpEdit1.Size = New System.Drawing.Size(223, 24)
        Me.LookUpEdit1.TabIndex = 0
        '
        'TblBusinessGroupBindingSource
        '
        Me.TblBusinessGroupBindingSource.DataMember = "tblBusinessGroup"
        Me.TblBusinessGroupBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Master_CategoryBindingSource
        '
        Me.Master_CategoryBindingSource.DataMember = "Master Category"
        Me.Master_CategoryBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.save__1_
        Me.SimpleButton1.Location = New System.Drawing.Point(174, 81)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 29)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "&Save"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(21, 24)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(147, 18)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Business Category :"
        '
        'Master_CategoryTableAdapter
        '
        Me.Master_CategoryTableAdapter.ClearBeforeFill = True
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(21, 54)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(80, 18)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Price List :"
        '
        'LookUpEdit2
        '
        Me.LookUpEdit2.Location = New System.Drawing.Point(174, 51)
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit2.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Master Category", "Category"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default])})
        Me.LookUpEdit2.Properties.DataSource = Me.Master_CategoryBindingSource
        Me.LookUpEdit2.Properties.DisplayMember = "Master Category"
        Me.LookUpEdit2.Properties.NullText = ""
        Me.LookUpEdit2.Properties.ValueMember = "id"
        Me.LookUpEdit2.Size = New System.Drawing.Size(223, 24)
        Me.LookUpEdit2.TabIndex = 1
        '
        'TblBusinessGroupTableAdapter
        '
        Me.TblBusinessGroupTableAdapter.ClearBeforeFill = True
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.Business_CategoryWisePriceListBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 120)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepDelete})
        Me.GridControl1.Size = New System.Drawing.Size(549, 310)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'Business_CategoryWisePriceListBindingSource
        '
        Me.Business_CategoryWisePriceListBindingSource.DataMember = "Business_CategoryWisePriceList"
        Me.Business_CategoryWisePriceListBindingSource.DataSource = Me.DrateNex_OfficeDataSet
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colPriceList_CategoryID, Me.colCompany_ID, Me.colBusiness_CategoryID, Me.colCounter_Name, Me.colUser_ID, Me.colBusiness_CatName, Me.colPriceList_CatName, Me.ColDelete})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        '
        'colPriceList_CategoryID
        '
        Me.colPriceList_CategoryID.FieldName = "PriceList_CategoryID"
        Me.colPriceList_CategoryID.Name = "colPriceList_CategoryID"
        Me.colPriceList_CategoryID.OptionsColumn.AllowEdit = False
        Me.colPriceList_CategoryID.OptionsColumn.AllowFocus = False
        '
        'colCompany_ID
        '
        Me.colCompany_ID.FieldName = "Company_ID"
        Me.colCompany_ID.Name = "colCompany_ID"
        Me.colCompany_ID.OptionsColumn.AllowEdit = False
        Me.colCompany_ID.OptionsColumn.AllowFocus = False
        '
        'colBusiness_CategoryID
        '
        Me.colBusiness_CategoryID.FieldName = "Business_CategoryID"
        Me.colBusiness_CategoryID.Name = "colBusiness_CategoryID"
        Me.colBusiness_CategoryID.OptionsColumn.AllowEdit = False
        Me.colBusiness_CategoryID.OptionsColumn.AllowFocus = False
        '
        'colCounter_Name
        '
        Me.colCounter_Name.FieldName = "Counter_Name"
        Me.colCounter_Name.Name = "colCounter_Name"
        Me.colCounter_Name.OptionsColumn.AllowEdit = False
        Me.colCounter_Name.OptionsColumn.AllowFocus = False
        '
        'colUser_ID
        '
        Me.colUser_ID.FieldName = "User_ID"
        Me.colUser_ID.Name = "colUser_ID"
        Me.colUser_ID.OptionsColumn.AllowEdit = False
        Me.colUser_ID.OptionsColumn.AllowFocus = False
        '
        'colBusiness_CatName
        '
        Me.colBusiness_CatName.AppearanceCell.Options.UseTextOptions = True
        Me.colBusiness_CatName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBusiness_CatName.AppearanceHeader.Options.UseTextOptions = True
        Me.colBusiness_CatName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBusiness_CatName.Caption = "Business Category"
        Me.colBusiness_CatName.FieldName = "Business_CatName"
        Me.colBusiness_CatName.Name = "colBusiness_CatName"
        Me.colBusiness_CatName.OptionsColumn.AllowEdit = False
        Me.colBusiness_CatName.OptionsColumn.AllowFocus = False
        Me.colBusiness_CatName.Visible = True
        Me.colBusiness_CatName.VisibleIndex = 0
        '
        'colPriceList_CatName
        '
        Me.colPriceList_CatName.AppearanceCell.Options.UseTextOptions = True
        Me.colPriceList_CatName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPriceList_CatName.AppearanceHeader.Options.UseTextOptions = True
        Me.colPriceList_CatName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPriceList_CatName.Caption = "Price List"
        Me.colPriceList_CatName.FieldName = "PriceList_CatName"
        Me.colPriceList_CatName.Name = "colPriceList_CatName"
        Me.colPriceList_CatName.OptionsColumn.AllowEdit = False
        Me.colPriceList_CatName.OptionsColumn.AllowFocus = False
        Me.colPriceList_CatName.Visible = True
        Me.colPriceList_CatName.VisibleIndex = 1
        '
        'ColDelete
        '
        Me.ColDelete.AppearanceHeader.Options.UseTextOptions = True
        Me.ColDelete.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColDelete.ColumnEdit = Me.RepDelete
        Me.ColDelete.Image = My.Resources.Resources.Delete
        Me.ColDelete.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.ColDelete.MaxWidth = 55
        Me.ColDelete.Name = "ColDelete"
        Me.ColDelete.Visible = True
        Me.ColDelete.VisibleIndex = 2
        Me.ColDelete.Width = 35
        '
        'RepDelete
        '
        Me.RepDelete.AutoHeight = False
        Me.RepDelete.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.Delete, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.RepDelete.Name = "RepDelete"
        Me.RepDelete.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton3)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.LookUpEdit1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.LookUpEdit2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(549, 120)
        Me.PanelControl1.TabIndex = 0
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Image = My.Resources.Resources.broom
        Me.SimpleButton3.Location = New System.Drawing.Point(255, 81)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(68, 29)
        Me.SimpleButton3.TabIndex = 3
        Me.SimpleButton3.Text = "Clea&r"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Image = My.Resources.Resources.Delete
        Me.SimpleButton2.Location = New System.Drawing.Point(329, 81)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(68, 29)
        Me.SimpleButton2.TabIndex = 5
        Me.SimpleButton2.Text = "Close"
        '
        'Business_CategoryWisePriceListTableAdapter
        '
        Me.Business_CategoryWisePriceListTableAdapter.ClearBeforeFill = True
        '
        'FrmBusiness_CatAssignPriceList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(549, 430)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FrmBusiness_CatAssignPriceList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Business Category Price List"
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBusinessGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Master_CategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Business_CategoryWisePriceListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Master_CategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrateNex_OfficeDataSet As JalteNix.DrateNex_OfficeDataSet
    Friend WithEvents Master_CategoryTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Master_CategoryTableAdapter
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TblBusinessGroupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblBusinessGroupTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.tblBusinessGroupTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Business_CategoryWisePriceListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Business_CategoryWisePriceListTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Business_CategoryWisePriceListTableAdapter
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriceList_CategoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompany_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBusiness_CategoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCounter_Name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBusiness_CatName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriceList_CatName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColDelete As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepDelete As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
End Class
