<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Select_Company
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Select_Company))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.companyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet1 = New JalteNix.DrateNex_OfficeDataSet()
        Me.AdvBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colLogo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colid = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCompanyName = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCompanyAddress = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPhone = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrefix = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colInvoiceLength = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colExtraLine = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCompanyState = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPanNo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colisdemo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.coldate = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colExpensePrefix = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSMSURL = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSMSResponse = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmailPassword = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmailHost = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEmailDisplayName = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFrom = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSendInvoiceCopyToMe = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNewExpenseLast = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNewExpensePrefix = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNewReceiptLast = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNewReceiptPrefix = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNewSaleLast = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colstar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemRatingControl1 = New DevExpress.XtraEditors.Repository.RepositoryItemRatingControl()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CompanyTableAdapter1 = New JalteNix.DrateNex_OfficeDataSetTableAdapters.CompanyTableAdapter()
        Me.HyperlinkLabelControl1 = New DevExpress.XtraEditors.HyperlinkLabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem()
        Me.AdornerUIManager1 = New DevExpress.Utils.VisualEffects.AdornerUIManager(Me.components)
        Me.Guide1 = New DevExpress.Utils.VisualEffects.Guide()
        Me.BunifuDragControl1 = New Bunifu.Framework.UI.BunifuDragControl(Me.components)
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.SearchControl3 = New DevExpress.XtraEditors.SearchControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.companyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRatingControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdornerUIManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchControl3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.companyBindingSource
        Me.GridControl1.Location = New System.Drawing.Point(0, 70)
        Me.GridControl1.MainView = Me.AdvBandedGridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRatingControl1, Me.RepositoryItemButtonEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(545, 238)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdvBandedGridView1})
        '
        'companyBindingSource
        '
        Me.companyBindingSource.DataMember = "Company"
        Me.companyBindingSource.DataSource = Me.DrateNex_OfficeDataSet1
        Me.companyBindingSource.Sort = ""
        '
        'DrateNex_OfficeDataSet1
        '
        Me.DrateNex_OfficeDataSet1.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AdvBandedGridView1
        '
        Me.AdvBandedGridView1.Appearance.Empty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AdvBandedGridView1.Appearance.Empty.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.GroupButton.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvBandedGridView1.Appearance.GroupButton.Options.UseFont = True
        Me.AdvBandedGridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvBandedGridView1.Appearance.GroupRow.Options.UseFont = True
        Me.AdvBandedGridView1.Appearance.Row.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AdvBandedGridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdvBandedGridView1.Appearance.Row.Options.UseBackColor = True
        Me.AdvBandedGridView1.Appearance.Row.Options.UseFont = True
        Me.AdvBandedGridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AdvBandedGridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.AdvBandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand4, Me.gridBand3, Me.GridBand1, Me.gridBand5, Me.gridBand6})
        Me.AdvBandedGridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AdvBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colid, Me.colCompanyName, Me.colCompanyAddress, Me.GridColumn1, Me.colPanNo, Me.colCompanyState, Me.colPhone, Me.colPrefix, Me.colInvoiceLength, Me.GridColumn2, Me.colNotes, Me.colExtraLine, Me.colLogo, Me.BandedGridColumn1, Me.colisdemo, Me.coldate, Me.colExpensePrefix, Me.colSMSURL, Me.colSMSResponse, Me.colEmailPassword, Me.colEmailHost, Me.colEmailDisplayName, Me.colFrom, Me.colSendInvoiceCopyToMe, Me.colNewExpenseLast, Me.colNewExpensePrefix, Me.colNewReceiptLast, Me.colNewReceiptPrefix, Me.colNewSaleLast, Me.colstar})
        Me.AdvBandedGridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.AdvBandedGridView1.GridControl = Me.GridControl1
        Me.AdvBandedGridView1.Name = "AdvBandedGridView1"
        Me.AdvBandedGridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[True]
        Me.AdvBandedGridView1.OptionsBehavior.Editable = False
        Me.AdvBandedGridView1.OptionsDetail.EnableMasterViewMode = False
        Me.AdvBandedGridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.AdvBandedGridView1.OptionsView.ColumnAutoWidth = True
        Me.AdvBandedGridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.AdvBandedGridView1.OptionsView.EnableAppearanceOddRow = True
        Me.AdvBandedGridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.AdvBandedGridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.AdvBandedGridView1.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.AdvBandedGridView1.RowHeight = 29
        '
        'gridBand4
        '
        Me.gridBand4.Caption = "gridBand4"
        Me.gridBand4.Name = "gridBand4"
        Me.gridBand4.VisibleIndex = 0
        Me.gridBand4.Width = 10
        '
        'gridBand3
        '
        Me.gridBand3.AppearanceHeader.Options.UseTextOptions = True
        Me.gridBand3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gridBand3.Caption = "gridBand3"
        Me.gridBand3.Columns.Add(Me.colLogo)
        Me.gridBand3.Name = "gridBand3"
        Me.gridBand3.VisibleIndex = 1
        Me.gridBand3.Width = 71
        '
        'colLogo
        '
        Me.colLogo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLogo.AppearanceCell.Options.UseFont = True
        Me.colLogo.AutoFillDown = True
        Me.colLogo.Caption = "collogo"
        Me.colLogo.FieldName = "Logo"
        Me.colLogo.Name = "colLogo"
        Me.colLogo.Visible = True
        Me.colLogo.Width = 71
        '
        'GridBand1
        '
        Me.GridBand1.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI Light", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridBand1.AppearanceHeader.Options.UseFont = True
        Me.GridBand1.Caption = "GridBand1"
        Me.GridBand1.Children.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand2})
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.VisibleIndex = 2
        Me.GridBand1.Width = 333
        '
        'gridBand2
        '
        Me.gridBand2.Caption = "gridBand2"
        Me.gridBand2.Columns.Add(Me.colid)
        Me.gridBand2.Columns.Add(Me.colCompanyName)
        Me.gridBand2.Columns.Add(Me.colCompanyAddress)
        Me.gridBand2.Columns.Add(Me.colPhone)
        Me.gridBand2.Columns.Add(Me.colPrefix)
        Me.gridBand2.Columns.Add(Me.colInvoiceLength)
        Me.gridBand2.Columns.Add(Me.GridColumn2)
        Me.gridBand2.Columns.Add(Me.colNotes)
        Me.gridBand2.Columns.Add(Me.colExtraLine)
        Me.gridBand2.Columns.Add(Me.colCompanyState)
        Me.gridBand2.Columns.Add(Me.BandedGridColumn1)
        Me.gridBand2.Columns.Add(Me.GridColumn1)
        Me.gridBand2.Columns.Add(Me.colPanNo)
        Me.gridBand2.Name = "gridBand2"
        Me.gridBand2.VisibleIndex = 0
        Me.gridBand2.Width = 333
        '
        'colid
        '
        Me.colid.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colid.AppearanceCell.Options.UseFont = True
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        '
        'colCompanyName
        '
        Me.colCompanyName.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCompanyName.AppearanceCell.Options.UseFont = True
        Me.colCompanyName.AppearanceCell.Options.UseTextOptions = True
        Me.colCompanyName.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.colCompanyName.FieldName = "CompanyName"
        Me.colCompanyName.Name = "colCompanyName"
        Me.colCompanyName.Visible = True
        Me.colCompanyName.Width = 333
        '
        'colCompanyAddress
        '
        Me.colCompanyAddress.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCompanyAddress.AppearanceCell.Options.UseFont = True
        Me.colCompanyAddress.FieldName = "CompanyAddress"
        Me.colCompanyAddress.Name = "colCompanyAddress"
        Me.colCompanyAddress.Width = 111
        '
        'colPhone
        '
        Me.colPhone.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPhone.AppearanceCell.Options.UseFont = True
        Me.colPhone.FieldName = "Phone"
        Me.colPhone.Name = "colPhone"
        '
        'colPrefix
        '
        Me.colPrefix.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPrefix.AppearanceCell.Options.UseFont = True
        Me.colPrefix.FieldName = "Prefix"
        Me.colPrefix.Name = "colPrefix"
        '
        'colInvoiceLength
        '
        Me.colInvoiceLength.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colInvoiceLength.AppearanceCell.Options.UseFont = True
        Me.colInvoiceLength.FieldName = "Invoice Length"
        Me.colInvoiceLength.Name = "colInvoiceLength"
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.FieldName = "Tearm&Condition"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'colNotes
        '
        Me.colNotes.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colNotes.AppearanceCell.Options.UseFont = True
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        '
        'colExtraLine
        '
        Me.colExtraLine.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colExtraLine.AppearanceCell.Options.UseFont = True
        Me.colExtraLine.FieldName = "ExtraLine"
        Me.colExtraLine.Name = "colExtraLine"
        '
        'colCompanyState
        '
        Me.colCompanyState.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCompanyState.AppearanceCell.Options.UseFont = True
        Me.colCompanyState.AppearanceCell.Options.UseTextOptions = True
        Me.colCompanyState.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colCompanyState.FieldName = "CompanyState"
        Me.colCompanyState.Name = "colCompanyState"
        Me.colCompanyState.RowIndex = 1
        Me.colCompanyState.Visible = True
        Me.colCompanyState.Width = 333
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BandedGridColumn1.AppearanceCell.Options.UseFont = True
        Me.BandedGridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn1.AutoFillDown = True
        Me.BandedGridColumn1.Caption = "BandedGridColumn1"
        Me.BandedGridColumn1.FieldName = "Total Invoice"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.RowIndex = 2
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.FieldName = "Company GST-Tin"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.RowIndex = 3
        Me.GridColumn1.Width = 695
        '
        'colPanNo
        '
        Me.colPanNo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPanNo.AppearanceCell.Options.UseFont = True
        Me.colPanNo.FieldName = "Pan No"
        Me.colPanNo.Name = "colPanNo"
        Me.colPanNo.RowIndex = 4
        Me.colPanNo.Width = 695
        '
        'gridBand5
        '
        Me.gridBand5.Caption = "gridBand5"
        Me.gridBand5.Columns.Add(Me.colisdemo)
        Me.gridBand5.Name = "gridBand5"
        Me.gridBand5.VisibleIndex = 3
        Me.gridBand5.Width = 121
        '
        'colisdemo
        '
        Me.colisdemo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colisdemo.AppearanceCell.ForeColor = System.Drawing.Color.Gray
        Me.colisdemo.AppearanceCell.Options.UseFont = True
        Me.colisdemo.AppearanceCell.Options.UseForeColor = True
        Me.colisdemo.AutoFillDown = True
        Me.colisdemo.Caption = "colisdemo"
        Me.colisdemo.FieldName = "colisdemo"
        Me.colisdemo.Name = "colisdemo"
        Me.colisdemo.UnboundExpression = "Iif([CompanyName] = 'Jasmine Studio', 'Demo Company', 'Private Company')"
        Me.colisdemo.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.colisdemo.Visible = True
        Me.colisdemo.Width = 121
        '
        'gridBand6
        '
        Me.gridBand6.Caption = "gridBand6"
        Me.gridBand6.Name = "gridBand6"
        Me.gridBand6.Visible = False
        Me.gridBand6.VisibleIndex = -1
        Me.gridBand6.Width = 75
        '
        'coldate
        '
        Me.coldate.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldate.AppearanceCell.Options.UseFont = True
        Me.coldate.FieldName = "date"
        Me.coldate.Name = "coldate"
        '
        'colExpensePrefix
        '
        Me.colExpensePrefix.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colExpensePrefix.AppearanceCell.Options.UseFont = True
        Me.colExpensePrefix.FieldName = "Expense Prefix"
        Me.colExpensePrefix.Name = "colExpensePrefix"
        '
        'colSMSURL
        '
        Me.colSMSURL.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSMSURL.AppearanceCell.Options.UseFont = True
        Me.colSMSURL.FieldName = "SMSURL"
        Me.colSMSURL.Name = "colSMSURL"
        Me.colSMSURL.Visible = True
        '
        'colSMSResponse
        '
        Me.colSMSResponse.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSMSResponse.AppearanceCell.Options.UseFont = True
        Me.colSMSResponse.FieldName = "SMSResponse"
        Me.colSMSResponse.Name = "colSMSResponse"
        Me.colSMSResponse.Visible = True
        '
        'colEmailPassword
        '
        Me.colEmailPassword.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colEmailPassword.AppearanceCell.Options.UseFont = True
        Me.colEmailPassword.FieldName = "EmailPassword"
        Me.colEmailPassword.Name = "colEmailPassword"
        Me.colEmailPassword.Visible = True
        '
        'colEmailHost
        '
        Me.colEmailHost.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colEmailHost.AppearanceCell.Options.UseFont = True
        Me.colEmailHost.FieldName = "EmailHost"
        Me.colEmailHost.Name = "colEmailHost"
        Me.colEmailHost.Visible = True
        '
        'colEmailDisplayName
        '
        Me.colEmailDisplayName.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colEmailDisplayName.AppearanceCell.Options.UseFont = True
        Me.colEmailDisplayName.FieldName = "EmailDisplayName"
        Me.colEmailDisplayName.Name = "colEmailDisplayName"
        Me.colEmailDisplayName.Visible = True
        '
        'colFrom
        '
        Me.colFrom.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colFrom.AppearanceCell.Options.UseFont = True
        Me.colFrom.FieldName = "From"
        Me.colFrom.Name = "colFrom"
        Me.colFrom.Visible = True
        '
        'colSendInvoiceCopyToMe
        '
        Me.colSendInvoiceCopyToMe.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSendInvoiceCopyToMe.AppearanceCell.Options.UseFont = True
        Me.colSendInvoiceCopyToMe.FieldName = "Send Invoice Copy To Me"
        Me.colSendInvoiceCopyToMe.Name = "colSendInvoiceCopyToMe"
        '
        'colNewExpenseLast
        '
        Me.colNewExpenseLast.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colNewExpenseLast.AppearanceCell.Options.UseFont = True
        Me.colNewExpenseLast.FieldName = "New Expense Last"
        Me.colNewExpenseLast.Name = "colNewExpenseLast"
        Me.colNewExpenseLast.Visible = True
        '
        'colNewExpensePrefix
        '
        Me.colNewExpensePrefix.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colNewExpensePrefix.AppearanceCell.Options.UseFont = True
        Me.colNewExpensePrefix.FieldName = "New Expense Prefix"
        Me.colNewExpensePrefix.Name = "colNewExpensePrefix"
        Me.colNewExpensePrefix.Visible = True
        '
        'colNewReceiptLast
        '
        Me.colNewReceiptLast.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colNewReceiptLast.AppearanceCell.Options.UseFont = True
        Me.colNewReceiptLast.FieldName = "New Receipt Last"
        Me.colNewReceiptLast.Name = "colNewReceiptLast"
        Me.colNewReceiptLast.Visible = True
        '
        'colNewReceiptPrefix
        '
        Me.colNewReceiptPrefix.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colNewReceiptPrefix.AppearanceCell.Options.UseFont = True
        Me.colNewReceiptPrefix.FieldName = "New Receipt Prefix"
        Me.colNewReceiptPrefix.Name = "colNewReceiptPrefix"
        Me.colNewReceiptPrefix.Visible = True
        '
        'colNewSaleLast
        '
        Me.colNewSaleLast.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colNewSaleLast.AppearanceCell.Options.UseFont = True
        Me.colNewSaleLast.FieldName = "New Sale Last"
        Me.colNewSaleLast.Name = "colNewSaleLast"
        Me.colNewSaleLast.Visible = True
        '
        'colstar
        '
        Me.colstar.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colstar.AppearanceCell.Options.UseFont = True
        Me.colstar.ColumnEdit = Me.RepositoryItemRatingControl1
        Me.colstar.Name = "colstar"
        Me.colstar.UnboundExpression = "[New Expense Last] + [New Receipt Last] + [New Sale Last]"
        Me.colstar.Visible = True
        '
        'RepositoryItemRatingControl1
        '
        Me.RepositoryItemRatingControl1.AutoHeight = False
        Me.RepositoryItemRatingControl1.Name = "RepositoryItemRatingControl1"
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RepositoryItemButtonEdit1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RepositoryItemButtonEdit1.Appearance.Options.UseBackColor = True
        Me.RepositoryItemButtonEdit1.Appearance.Options.UseBorderColor = True
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.xx, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit1.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        Me.RepositoryItemButtonEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(119, 18)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Select Company"
        '
        'CompanyTableAdapter1
        '
        Me.CompanyTableAdapter1.ClearBeforeFill = True
        '
        'HyperlinkLabelControl1
        '
        Me.HyperlinkLabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.HyperlinkLabelControl1.Appearance.Options.UseFont = True
        Me.HyperlinkLabelControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HyperlinkLabelControl1.Location = New System.Drawing.Point(201, 44)
        Me.HyperlinkLabelControl1.Name = "HyperlinkLabelControl1"
        Me.HyperlinkLabelControl1.Size = New System.Drawing.Size(123, 16)
        Me.HyperlinkLabelControl1.TabIndex = 1
        Me.HyperlinkLabelControl1.Text = "Create new Company"
        Me.HyperlinkLabelControl1.Visible = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.SimpleButton1.Location = New System.Drawing.Point(201, 12)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(83, 22)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Go"
        Me.SimpleButton1.Visible = False
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Edit"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Delete"
        Me.BarButtonItem2.Id = 2
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarCheckItem1, Me.BarButtonItem2})
        Me.BarManager1.MaxItemId = 3
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(544, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 361)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(544, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 361)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(544, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 361)
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = "BarCheckItem1"
        Me.BarCheckItem1.Id = 1
        Me.BarCheckItem1.Name = "BarCheckItem1"
        '
        'AdornerUIManager1
        '
        Me.AdornerUIManager1.Elements.Add(Me.Guide1)
        Me.AdornerUIManager1.Owner = Me
        Me.Guide1.TargetElement = Me.SimpleButton1
        '
        'BunifuDragControl1
        '
        Me.BunifuDragControl1.Fixed = True
        Me.BunifuDragControl1.Horizontal = True
        Me.BunifuDragControl1.TargetControl = Me
        Me.BunifuDragControl1.Vertical = True
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(12, 43)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(184, 16)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Choose your preferred company"
        '
        'SearchControl3
        '
        Me.SearchControl3.Location = New System.Drawing.Point(307, 12)
        Me.SearchControl3.MenuManager = Me.BarManager1
        Me.SearchControl3.Name = "SearchControl3"
        Me.SearchControl3.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchControl3.Properties.Appearance.Options.UseFont = True
        Me.SearchControl3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton()})
        Me.SearchControl3.Size = New System.Drawing.Size(225, 24)
        Me.SearchControl3.TabIndex = 24
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 318)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(544, 43)
        Me.PanelControl1.TabIndex = 25
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Image = My.Resources.Resources.check__1_
        Me.SimpleButton2.Location = New System.Drawing.Point(457, 8)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton2.TabIndex = 0
        Me.SimpleButton2.Text = "Go"
        '
        'Select_Company
        '
        Me.AcceptButton = Me.SimpleButton2
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(544, 361)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.SearchControl3)
        Me.Controls.Add(Me.HyperlinkLabelControl1)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "Select_Company"
        Me.Text = " Select Company"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.companyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRatingControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdornerUIManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchControl3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents companyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrateNex_OfficeDataSet1 As JalteNix.DrateNex_OfficeDataSet
    Friend WithEvents CompanyTableAdapter1 As JalteNix.DrateNex_OfficeDataSetTableAdapters.CompanyTableAdapter
    Friend WithEvents AdvBandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colLogo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colid As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCompanyName As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCompanyAddress As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPhone As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrefix As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colInvoiceLength As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colExtraLine As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCompanyState As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPanNo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents HyperlinkLabelControl1 As DevExpress.XtraEditors.HyperlinkLabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarCheckItem1 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents AdornerUIManager1 As DevExpress.Utils.VisualEffects.AdornerUIManager
    Friend WithEvents Guide1 As DevExpress.Utils.VisualEffects.Guide
    Friend WithEvents colisdemo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents coldate As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colExpensePrefix As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSMSURL As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSMSResponse As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmailPassword As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmailHost As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEmailDisplayName As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFrom As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSendInvoiceCopyToMe As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BunifuDragControl1 As Bunifu.Framework.UI.BunifuDragControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colNewExpenseLast As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNewExpensePrefix As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNewReceiptLast As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNewReceiptPrefix As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNewSaleLast As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colstar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemRatingControl1 As DevExpress.XtraEditors.Repository.RepositoryItemRatingControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SearchControl3 As DevExpress.XtraEditors.SearchControl
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
End Class
