<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MonthlyCustomerTurnovereReport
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
    Dim QueryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MonthlyCustomerTurnovereReport))
    Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
    Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
    Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
    Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
    Me.ItemBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
    Me.DrateNex_OfficeDataSet = New JalteNix.DrateNex_OfficeDataSet()
    Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
    Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
    Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
    Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
    Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colTotalTaxable = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colTotalDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colTotalIGST = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colTotalCGST = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colTotalSGST = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colTotalCESS = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colTotal = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
    Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
    Me.ItemTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.ItemTableAdapter()
    CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl1.SuspendLayout()
    CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ItemBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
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
    Me.PanelControl1.Controls.Add(Me.DateEdit1)
    Me.PanelControl1.Controls.Add(Me.SimpleButton1)
    Me.PanelControl1.Controls.Add(Me.LabelControl1)
    Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
    Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
    Me.PanelControl1.Name = "PanelControl1"
    Me.PanelControl1.Size = New System.Drawing.Size(826, 53)
    Me.PanelControl1.TabIndex = 0
    '
    'DateEdit1
    '
    Me.DateEdit1.EditValue = Nothing
    Me.DateEdit1.Location = New System.Drawing.Point(53, 14)
    Me.DateEdit1.Name = "DateEdit1"
    Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
    Me.DateEdit1.Properties.Appearance.Options.UseFont = True
    Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.DateEdit1.Properties.DisplayFormat.FormatString = "MM/yyyy"
    Me.DateEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
    Me.DateEdit1.Properties.EditFormat.FormatString = "MM/yyyy"
    Me.DateEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
    Me.DateEdit1.Properties.Mask.EditMask = "MM/yyyy"
    Me.DateEdit1.Size = New System.Drawing.Size(110, 22)
    Me.DateEdit1.TabIndex = 6
    '
    'SimpleButton1
    '
    Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
    Me.SimpleButton1.Appearance.Options.UseFont = True
    Me.SimpleButton1.Image = My.Resources.Resources.magnifier
    Me.SimpleButton1.Location = New System.Drawing.Point(169, 9)
    Me.SimpleButton1.Name = "SimpleButton1"
    Me.SimpleButton1.Size = New System.Drawing.Size(82, 30)
    Me.SimpleButton1.TabIndex = 5
    Me.SimpleButton1.Text = "Search"
    '
    'LabelControl1
    '
    Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
    Me.LabelControl1.Appearance.Options.UseFont = True
    Me.LabelControl1.Location = New System.Drawing.Point(18, 17)
    Me.LabelControl1.Name = "LabelControl1"
    Me.LabelControl1.Size = New System.Drawing.Size(29, 14)
    Me.LabelControl1.TabIndex = 3
    Me.LabelControl1.Text = "Date"
    '
    'ItemBindingSource1
    '
    Me.ItemBindingSource1.DataMember = "Item"
    Me.ItemBindingSource1.DataSource = Me.DrateNex_OfficeDataSet
    '
    'DrateNex_OfficeDataSet
    '
    Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
    Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'PanelControl2
    '
    Me.PanelControl2.Controls.Add(Me.GridControl1)
    Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PanelControl2.Location = New System.Drawing.Point(0, 53)
    Me.PanelControl2.Name = "PanelControl2"
    Me.PanelControl2.Size = New System.Drawing.Size(826, 597)
    Me.PanelControl2.TabIndex = 1
    '
    'GridControl1
    '
    Me.GridControl1.DataSource = Me.BindingSource1
    Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.GridControl1.Location = New System.Drawing.Point(2, 2)
    Me.GridControl1.MainView = Me.GridView1
    Me.GridControl1.Name = "GridControl1"
    Me.GridControl1.Size = New System.Drawing.Size(822, 593)
    Me.GridControl1.TabIndex = 0
    Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
    '
    'BindingSource1
    '
    Me.BindingSource1.DataMember = "Sales_ItemWiseReport"
    Me.BindingSource1.DataSource = Me.SqlDataSource1
    '
    'SqlDataSource1
    '
    Me.SqlDataSource1.ConnectionName = "JalteNix.Settings.DrateNex_OfficeConnectionString"
    Me.SqlDataSource1.Name = "SqlDataSource1"
    CustomSqlQuery1.Name = "Sales_ItemWiseReport"
    QueryParameter1.Name = "Parameter1"
    QueryParameter1.Type = GetType(Integer)
    QueryParameter1.ValueInfo = "0"
    QueryParameter2.Name = "Parameter2"
    QueryParameter2.Type = GetType(Date)
    QueryParameter2.ValueInfo = "1753-01-01"
    CustomSqlQuery1.Parameters.Add(QueryParameter1)
    CustomSqlQuery1.Parameters.Add(QueryParameter2)
    CustomSqlQuery1.Sql = resources.GetString("CustomSqlQuery1.Sql")
    Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1})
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
    Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colTotalTaxable, Me.colTotalDiscount, Me.colTotalIGST, Me.colTotalCGST, Me.colTotalSGST, Me.colTotalCESS, Me.colTotal})
    Me.GridView1.GridControl = Me.GridControl1
    Me.GridView1.Name = "GridView1"
    Me.GridView1.OptionsPrint.PrintDetails = True
    Me.GridView1.OptionsPrint.RtfPageHeader = resources.GetString("GridView1.OptionsPrint.RtfPageHeader")
    Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
    Me.GridView1.OptionsView.EnableAppearanceOddRow = True
    Me.GridView1.OptionsView.ShowAutoFilterRow = True
    Me.GridView1.OptionsView.ShowFooter = True
    '
    'GridColumn1
    '
    Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
    Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
    Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.GridColumn1.FieldName = "Customer / Business Name"
    Me.GridColumn1.Name = "GridColumn1"
    Me.GridColumn1.OptionsColumn.AllowEdit = False
    Me.GridColumn1.OptionsColumn.AllowFocus = False
    Me.GridColumn1.Visible = True
    Me.GridColumn1.VisibleIndex = 0
    '
    'colTotalTaxable
    '
    Me.colTotalTaxable.AppearanceCell.Options.UseTextOptions = True
    Me.colTotalTaxable.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colTotalTaxable.AppearanceHeader.Options.UseTextOptions = True
    Me.colTotalTaxable.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colTotalTaxable.FieldName = "Total Taxable"
    Me.colTotalTaxable.Name = "colTotalTaxable"
    Me.colTotalTaxable.OptionsColumn.AllowEdit = False
    Me.colTotalTaxable.OptionsColumn.AllowFocus = False
    Me.colTotalTaxable.Visible = True
    Me.colTotalTaxable.VisibleIndex = 1
    '
    'colTotalDiscount
    '
    Me.colTotalDiscount.AppearanceCell.Options.UseTextOptions = True
    Me.colTotalDiscount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colTotalDiscount.AppearanceHeader.Options.UseTextOptions = True
    Me.colTotalDiscount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colTotalDiscount.FieldName = "Total Discount"
    Me.colTotalDiscount.Name = "colTotalDiscount"
    Me.colTotalDiscount.OptionsColumn.AllowEdit = False
    Me.colTotalDiscount.OptionsColumn.AllowFocus = False
    Me.colTotalDiscount.Visible = True
    Me.colTotalDiscount.VisibleIndex = 2
    '
    'colTotalIGST
    '
    Me.colTotalIGST.AppearanceCell.Options.UseTextOptions = True
    Me.colTotalIGST.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colTotalIGST.AppearanceHeader.Options.UseTextOptions = True
    Me.colTotalIGST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colTotalIGST.FieldName = "Total IGST"
    Me.colTotalIGST.Name = "colTotalIGST"
    Me.colTotalIGST.OptionsColumn.AllowEdit = False
    Me.colTotalIGST.OptionsColumn.AllowFocus = False
    Me.colTotalIGST.Visible = True
    Me.colTotalIGST.VisibleIndex = 3
    '
    'colTotalCGST
    '
    Me.colTotalCGST.AppearanceCell.Options.UseTextOptions = True
    Me.colTotalCGST.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colTotalCGST.AppearanceHeader.Options.UseTextOptions = True
    Me.colTotalCGST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colTotalCGST.FieldName = "Total CGST"
    Me.colTotalCGST.Name = "colTotalCGST"
    Me.colTotalCGST.OptionsColumn.AllowEdit = False
    Me.colTotalCGST.OptionsColumn.AllowFocus = False
    Me.colTotalCGST.Visible = True
    Me.colTotalCGST.VisibleIndex = 4
    '
    'colTotalSGST
    '
    Me.colTotalSGST.AppearanceCell.Options.UseTextOptions = True
    Me.colTotalSGST.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colTotalSGST.AppearanceHeader.Options.UseTextOptions = True
    Me.colTotalSGST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colTotalSGST.FieldName = "Total SGST"
    Me.colTotalSGST.Name = "colTotalSGST"
    Me.colTotalSGST.OptionsColumn.AllowEdit = False
    Me.colTotalSGST.OptionsColumn.AllowFocus = False
    Me.colTotalSGST.Visible = True
    Me.colTotalSGST.VisibleIndex = 5
    '
    'colTotalCESS
    '
    Me.colTotalCESS.AppearanceCell.Options.UseTextOptions = True
    Me.colTotalCESS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colTotalCESS.AppearanceHeader.Options.UseTextOptions = True
    Me.colTotalCESS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colTotalCESS.FieldName = "Total CESS"
    Me.colTotalCESS.Name = "colTotalCESS"
    Me.colTotalCESS.OptionsColumn.AllowEdit = False
    Me.colTotalCESS.OptionsColumn.AllowFocus = False
    Me.colTotalCESS.Visible = True
    Me.colTotalCESS.VisibleIndex = 6
    '
    'colTotal
    '
    Me.colTotal.AppearanceCell.Options.UseTextOptions = True
    Me.colTotal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colTotal.AppearanceHeader.Options.UseTextOptions = True
    Me.colTotal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colTotal.FieldName = "Total"
    Me.colTotal.Name = "colTotal"
    Me.colTotal.OptionsColumn.AllowEdit = False
    Me.colTotal.OptionsColumn.AllowFocus = False
    Me.colTotal.Visible = True
    Me.colTotal.VisibleIndex = 7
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
    'ItemTableAdapter
    '
    Me.ItemTableAdapter.ClearBeforeFill = True
    '
    'MonthlyCustomerTurnovereReport
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.PanelControl2)
    Me.Controls.Add(Me.PanelControl1)
    Me.Name = "MonthlyCustomerTurnovereReport"
    Me.Size = New System.Drawing.Size(826, 650)
    CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.PanelControl1.ResumeLayout(False)
    Me.PanelControl1.PerformLayout()
    CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ItemBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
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
  Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
  Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
  Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
  Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
  Friend WithEvents ItemTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.ItemTableAdapter
  Friend WithEvents DrateNex_OfficeDataSet As JalteNix.DrateNex_OfficeDataSet
  Friend WithEvents ItemBindingSource1 As System.Windows.Forms.BindingSource
  Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
  Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colTotalTaxable As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colTotalDiscount As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colTotalIGST As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colTotalCGST As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colTotalSGST As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colTotalCESS As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colTotal As DevExpress.XtraGrid.Columns.GridColumn
End Class
