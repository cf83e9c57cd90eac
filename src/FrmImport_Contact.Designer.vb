<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImport_Contact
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmImport_Contact))
        Dim FieldInfo1 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo2 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo3 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo4 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo5 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo6 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo7 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo8 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo9 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo10 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo11 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo12 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo13 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim FieldInfo14 As DevExpress.DataAccess.Excel.FieldInfo = New DevExpress.DataAccess.Excel.FieldInfo()
        Dim ExcelWorksheetSettings1 As DevExpress.DataAccess.Excel.ExcelWorksheetSettings = New DevExpress.DataAccess.Excel.ExcelWorksheetSettings()
        Dim ExcelSourceOptions1 As DevExpress.DataAccess.Excel.ExcelSourceOptions = New DevExpress.DataAccess.Excel.ExcelSourceOptions(ExcelWorksheetSettings1)
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lblFail = New DevExpress.XtraEditors.LabelControl()
        Me.lblSuccess = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBrower = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDownload = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnVerify = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ExcelDataSource1 = New DevExpress.DataAccess.Excel.ExcelDataSource()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColBusinessName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColRole = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColContactPersoneName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColGSTTin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColAdharNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColPanNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColMobile = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColPinCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColEmailID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColLandLineNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lblFail)
        Me.PanelControl2.Controls.Add(Me.lblSuccess)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.btnBrower)
        Me.PanelControl2.Controls.Add(Me.btnDownload)
        Me.PanelControl2.Controls.Add(Me.btnSave)
        Me.PanelControl2.Controls.Add(Me.BtnVerify)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.TextBox1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1026, 77)
        Me.PanelControl2.TabIndex = 1
        '
        'lblFail
        '
        Me.lblFail.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFail.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblFail.Appearance.Options.UseFont = True
        Me.lblFail.Appearance.Options.UseForeColor = True
        Me.lblFail.Location = New System.Drawing.Point(768, 37)
        Me.lblFail.Name = "lblFail"
        Me.lblFail.Size = New System.Drawing.Size(0, 16)
        Me.lblFail.TabIndex = 10
        '
        'lblSuccess
        '
        Me.lblSuccess.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSuccess.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblSuccess.Appearance.Options.UseFont = True
        Me.lblSuccess.Appearance.Options.UseForeColor = True
        Me.lblSuccess.Location = New System.Drawing.Point(768, 18)
        Me.lblSuccess.Name = "lblSuccess"
        Me.lblSuccess.Size = New System.Drawing.Size(0, 16)
        Me.lblSuccess.TabIndex = 9
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(696, 37)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(20, 16)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "Fail"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(696, 18)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "Success"
        '
        'btnBrower
        '
        Me.btnBrower.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrower.Appearance.Options.UseFont = True
        Me.btnBrower.Image = My.Resources.Resources.OutlookGlobe
        Me.btnBrower.Location = New System.Drawing.Point(354, 10)
        Me.btnBrower.Name = "btnBrower"
        Me.btnBrower.Size = New System.Drawing.Size(93, 28)
        Me.btnBrower.TabIndex = 6
        Me.btnBrower.Text = "Brower"
        '
        'btnDownload
        '
        Me.btnDownload.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDownload.Appearance.Options.UseFont = True
        Me.btnDownload.Image = My.Resources.Resources.computing_cloud__1_
        Me.btnDownload.Location = New System.Drawing.Point(454, 10)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(105, 28)
        Me.btnDownload.TabIndex = 5
        Me.btnDownload.Text = "Download"
        '
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Enabled = False
        Me.btnSave.Image = My.Resources.Resources.save__1_
        Me.btnSave.Location = New System.Drawing.Point(165, 42)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 28)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save"
        '
        'BtnVerify
        '
        Me.BtnVerify.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVerify.Appearance.Options.UseFont = True
        Me.BtnVerify.Image = My.Resources.Resources.check__1_
        Me.BtnVerify.Location = New System.Drawing.Point(76, 42)
        Me.BtnVerify.Name = "BtnVerify"
        Me.BtnVerify.Size = New System.Drawing.Size(85, 28)
        Me.BtnVerify.TabIndex = 3
        Me.BtnVerify.Text = "Varify"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(11, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(60, 14)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Select File"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.Location = New System.Drawing.Point(77, 14)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(271, 22)
        Me.TextBox1.TabIndex = 0
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(2, 79)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1026, 393)
        Me.PanelControl3.TabIndex = 2
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ExcelDataSource1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1022, 389)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ExcelDataSource1
        '
        Me.ExcelDataSource1.FileName = "C:\Users\Administrator\Desktop\ssssssssssssss.xlsx"
        Me.ExcelDataSource1.Name = "ExcelDataSource1"
        Me.ExcelDataSource1.ResultSchemaSerializable = resources.GetString("ExcelDataSource1.ResultSchemaSerializable")
        FieldInfo1.Name = "Business Name"
        FieldInfo1.Type = GetType(String)
        FieldInfo2.Name = "Role"
        FieldInfo2.Type = GetType(String)
        FieldInfo3.Name = "Contact Persone Name"
        FieldInfo3.Type = GetType(String)
        FieldInfo4.Name = "GST Tin"
        FieldInfo4.Type = GetType(String)
        FieldInfo5.Name = "Adhar No"
        FieldInfo5.Type = GetType(String)
        FieldInfo6.Name = "Pan No"
        FieldInfo6.Type = GetType(String)
        FieldInfo7.Name = "Mobile"
        FieldInfo7.Type = GetType(String)
        FieldInfo8.Name = "State"
        FieldInfo8.Type = GetType(String)
        FieldInfo9.Name = "Address"
        FieldInfo9.Type = GetType(String)
        FieldInfo10.Name = "PinCode"
        FieldInfo10.Type = GetType(String)
        FieldInfo11.Name = "City"
        FieldInfo11.Type = GetType(String)
        FieldInfo12.Name = "Email ID"
        FieldInfo12.Type = GetType(String)
        FieldInfo13.Name = "LandLine No"
        FieldInfo13.Type = GetType(String)
        FieldInfo14.Name = "Group"
        FieldInfo14.Type = GetType(String)
        Me.ExcelDataSource1.Schema.AddRange(New DevExpress.DataAccess.Excel.FieldInfo() {FieldInfo1, FieldInfo2, FieldInfo3, FieldInfo4, FieldInfo5, FieldInfo6, FieldInfo7, FieldInfo8, FieldInfo9, FieldInfo10, FieldInfo11, FieldInfo12, FieldInfo13, FieldInfo14})
        ExcelWorksheetSettings1.CellRange = Nothing
        ExcelWorksheetSettings1.WorksheetName = "Sheet1"
        ExcelSourceOptions1.ImportSettings = ExcelWorksheetSettings1
        Me.ExcelDataSource1.SourceOptions = ExcelSourceOptions1
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColBusinessName, Me.ColRole, Me.ColContactPersoneName, Me.ColGSTTin, Me.ColAdharNo, Me.ColPanNo, Me.ColMobile, Me.colState, Me.ColAddress, Me.ColPinCode, Me.ColCity, Me.ColEmailID, Me.ColLandLineNo, Me.ColGroup})
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleExpression1.Expression = "Iif([Purchase Price] = null, 0, [Purchase Price])"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.Inplace
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.RowHeight = 40
        '
        'ColBusinessName
        '
        Me.ColBusinessName.AppearanceHeader.Options.UseTextOptions = True
        Me.ColBusinessName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColBusinessName.Caption = "Business Name"
        Me.ColBusinessName.FieldName = "Business Name"
        Me.ColBusinessName.Name = "ColBusinessName"
        Me.ColBusinessName.OptionsColumn.AllowEdit = False
        Me.ColBusinessName.OptionsColumn.AllowFocus = False
        Me.ColBusinessName.Visible = True
        Me.ColBusinessName.VisibleIndex = 0
        '
        'ColRole
        '
        Me.ColRole.AppearanceHeader.Options.UseTextOptions = True
        Me.ColRole.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColRole.Caption = "Role"
        Me.ColRole.FieldName = "Role"
        Me.ColRole.Name = "ColRole"
        Me.ColRole.OptionsColumn.AllowEdit = False
        Me.ColRole.OptionsColumn.AllowFocus = False
        Me.ColRole.Visible = True
        Me.ColRole.VisibleIndex = 1
        '
        'ColContactPersoneName
        '
        Me.ColContactPersoneName.AppearanceHeader.Options.UseTextOptions = True
        Me.ColContactPersoneName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColContactPersoneName.Caption = "Contact Persone Name"
        Me.ColContactPersoneName.FieldName = "Contact Persone Name"
        Me.ColContactPersoneName.Name = "ColContactPersoneName"
        Me.ColContactPersoneName.OptionsColumn.AllowEdit = False
        Me.ColContactPersoneName.OptionsColumn.AllowFocus = False
        Me.ColContactPersoneName.Visible = True
        Me.ColContactPersoneName.VisibleIndex = 2
        '
        'ColGSTTin
        '
        Me.ColGSTTin.AppearanceHeader.Options.UseTextOptions = True
        Me.ColGSTTin.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColGSTTin.Caption = "GST Tin"
        Me.ColGSTTin.FieldName = "GST Tin"
        Me.ColGSTTin.Name = "ColGSTTin"
        Me.ColGSTTin.OptionsColumn.AllowEdit = False
        Me.ColGSTTin.OptionsColumn.AllowFocus = False
        Me.ColGSTTin.Visible = True
        Me.ColGSTTin.VisibleIndex = 3
        '
        'ColAdharNo
        '
        Me.ColAdharNo.AppearanceHeader.Options.UseTextOptions = True
        Me.ColAdharNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColAdharNo.Caption = "Adhar No"
        Me.ColAdharNo.FieldName = "Adhar No"
        Me.ColAdharNo.Name = "ColAdharNo"
        Me.ColAdharNo.OptionsColumn.AllowEdit = False
        Me.ColAdharNo.OptionsColumn.AllowFocus = False
        Me.ColAdharNo.Visible = True
        Me.ColAdharNo.VisibleIndex = 4
        '
        'ColPanNo
        '
        Me.ColPanNo.AppearanceHeader.Options.UseTextOptions = True
        Me.ColPanNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColPanNo.Caption = "Pan No"
        Me.ColPanNo.FieldName = "Pan No"
        Me.ColPanNo.Name = "ColPanNo"
        Me.ColPanNo.OptionsColumn.AllowEdit = False
        Me.ColPanNo.OptionsColumn.AllowFocus = False
        Me.ColPanNo.Visible = True
        Me.ColPanNo.VisibleIndex = 5
        '
        'ColMobile
        '
        Me.ColMobile.AppearanceHeader.Options.UseTextOptions = True
        Me.ColMobile.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColMobile.Caption = "Mobile"
        Me.ColMobile.FieldName = "Mobile"
        Me.ColMobile.Name = "ColMobile"
        Me.ColMobile.OptionsColumn.AllowEdit = False
        Me.ColMobile.OptionsColumn.AllowFocus = False
        Me.ColMobile.Visible = True
        Me.ColMobile.VisibleIndex = 6
        '
        'colState
        '
        Me.colState.AppearanceHeader.Options.UseTextOptions = True
        Me.colState.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colState.Caption = "State"
        Me.colState.FieldName = "State"
        Me.colState.Name = "colState"
        Me.colState.OptionsColumn.AllowEdit = False
        Me.colState.OptionsColumn.AllowFocus = False
        Me.colState.Visible = True
        Me.colState.VisibleIndex = 7
        '
        'ColAddress
        '
        Me.ColAddress.AppearanceHeader.Options.UseTextOptions = True
        Me.ColAddress.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColAddress.Caption = "Address"
        Me.ColAddress.FieldName = "Address"
        Me.ColAddress.Name = "ColAddress"
        Me.ColAddress.OptionsColumn.AllowEdit = False
        Me.ColAddress.OptionsColumn.AllowFocus = False
        Me.ColAddress.Visible = True
        Me.ColAddress.VisibleIndex = 8
        '
        'ColPinCode
        '
        Me.ColPinCode.AppearanceHeader.Options.UseTextOptions = True
        Me.ColPinCode.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColPinCode.Caption = "PinCode"
        Me.ColPinCode.FieldName = "PinCode"
        Me.ColPinCode.Name = "ColPinCode"
        Me.ColPinCode.OptionsColumn.AllowEdit = False
        Me.ColPinCode.OptionsColumn.AllowFocus = False
        Me.ColPinCode.Visible = True
        Me.ColPinCode.VisibleIndex = 9
        '
        'ColCity
        '
        Me.ColCity.AppearanceHeader.Options.UseTextOptions = True
        Me.ColCity.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColCity.Caption = "City"
        Me.ColCity.FieldName = "City"
        Me.ColCity.Name = "ColCity"
        Me.ColCity.OptionsColumn.AllowEdit = False
        Me.ColCity.OptionsColumn.AllowFocus = False
        Me.ColCity.Visible = True
        Me.ColCity.VisibleIndex = 10
        '
        'ColEmailID
        '
        Me.ColEmailID.AppearanceHeader.Options.UseTextOptions = True
        Me.ColEmailID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColEmailID.Caption = "Email ID"
        Me.ColEmailID.FieldName = "Email ID"
        Me.ColEmailID.Name = "ColEmailID"
        Me.ColEmailID.OptionsColumn.AllowEdit = False
        Me.ColEmailID.OptionsColumn.AllowFocus = False
        Me.ColEmailID.Visible = True
        Me.ColEmailID.VisibleIndex = 11
        '
        'ColLandLineNo
        '
        Me.ColLandLineNo.AppearanceHeader.Options.UseTextOptions = True
        Me.ColLandLineNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColLandLineNo.Caption = "LandLine No"
        Me.ColLandLineNo.FieldName = "LandLine No"
        Me.ColLandLineNo.Name = "ColLandLineNo"
        Me.ColLandLineNo.OptionsColumn.AllowEdit = False
        Me.ColLandLineNo.OptionsColumn.AllowFocus = False
        Me.ColLandLineNo.Visible = True
        Me.ColLandLineNo.VisibleIndex = 12
        '
        'ColGroup
        '
        Me.ColGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.ColGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColGroup.Caption = "Group" & vbCrLf
        Me.ColGroup.FieldName = "Group"
        Me.ColGroup.Name = "ColGroup"
        Me.ColGroup.OptionsColumn.AllowEdit = False
        Me.ColGroup.OptionsColumn.AllowFocus = False
        Me.ColGroup.Visible = True
        Me.ColGroup.VisibleIndex = 13
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1030, 474)
        Me.PanelControl1.TabIndex = 0
        '
        'FrmImport_Contact
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1030, 474)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmImport_Contact"
        Me.Text = "  Import Item"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnBrower As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDownload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnVerify As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblFail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSuccess As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ExcelDataSource1 As DevExpress.DataAccess.Excel.ExcelDataSource
    Friend WithEvents ColBusinessName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColRole As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColContactPersoneName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColGSTTin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColAdharNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColPanNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColMobile As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColPinCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColEmailID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColLandLineNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColGroup As DevExpress.XtraGrid.Columns.GridColumn
End Class
