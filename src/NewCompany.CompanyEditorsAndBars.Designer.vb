Partial Class NewCompany
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewCompany))
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1671, 116, 450, 400)
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.DataLayoutControl1.Size = New System.Drawing.Size(401, 489)
        Me.DataLayoutControl1.TabIndex = 0
        Me.DataLayoutControl1.Text = "DataLayoutControl1"
        '
        'CheckEdit13
        '
        Me.CheckEdit13.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "IsCategoryWiseToken", True))
        Me.CheckEdit13.Location = New System.Drawing.Point(208, 192)
        Me.CheckEdit13.Name = "CheckEdit13"
        Me.CheckEdit13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CheckEdit13.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit13.Properties.Caption = "Is Category wise Token ?"
        Me.CheckEdit13.Size = New System.Drawing.Size(180, 20)
        Me.CheckEdit13.StyleController = Me.DataLayoutControl1
        Me.CheckEdit13.TabIndex = 36
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CheckEdit10
        '
        Me.CheckEdit10.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "IsSaleReturn", True))
        Me.CheckEdit10.Location = New System.Drawing.Point(24, 168)
        Me.CheckEdit10.Name = "CheckEdit10"
        Me.CheckEdit10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CheckEdit10.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit10.Properties.Caption = "Is Sale Return ?"
        Me.CheckEdit10.Size = New System.Drawing.Size(180, 20)
        Me.CheckEdit10.StyleController = Me.DataLayoutControl1
        Me.CheckEdit10.TabIndex = 35
        '
        'CheckEdit9
        '
        Me.CheckEdit9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "IsGift", True))
        Me.CheckEdit9.Location = New System.Drawing.Point(264, 216)
        Me.CheckEdit9.Name = "CheckEdit9"
        Me.CheckEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CheckEdit9.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit9.Properties.Caption = " IS Gift Voucher?"
        Me.CheckEdit9.Size = New System.Drawing.Size(124, 20)
        Me.CheckEdit9.StyleController = Me.DataLayoutControl1
        Me.CheckEdit9.TabIndex = 0
        '
        'CheckEdit2
        '
        Me.CheckEdit2.Location = New System.Drawing.Point(24, 240)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CheckEdit2.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit2.Properties.Caption = "Customize identification"
        Me.CheckEdit2.Size = New System.Drawing.Size(165, 20)
        Me.CheckEdit2.StyleController = Me.DataLayoutControl1
        Me.CheckEdit2.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Image = My.Resources.Resources.User_Account_32px
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseImage = True
        Me.LabelControl2.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl2.Location = New System.Drawing.Point(12, -72)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(171, 36)
        Me.LabelControl2.StyleController = Me.DataLayoutControl1
        Me.LabelControl2.TabIndex = 31
        Me.LabelControl2.Text = "Company Profile"
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(193, 240)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(3, 9, 9, 9)
        Me.SeparatorControl1.Size = New System.Drawing.Size(195, 20)
        Me.SeparatorControl1.TabIndex = 25
        '
        'CompanyNameTextEdit
        '
        Me.CompanyNameTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "CompanyName", True))
        Me.CompanyNameTextEdit.Location = New System.Drawing.Point(151, 14)
        Me.CompanyNameTextEdit.Name = "CompanyNameTextEdit"
        Me.CompanyNameTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CompanyNameTextEdit.Properties.Appearance.Options.UseFont = True
        Me.CompanyNameTextEdit.Properties.ContextImage = My.Resources.Resources.ArrangeByCompany1
        Me.CompanyNameTextEdit.Properties.NullValuePrompt = "eg: Royal Studio"
        Me.CompanyNameTextEdit.Properties.NullValuePromptShowForEmptyValue = True
        Me.CompanyNameTextEdit.Size = New System.Drawing.Size(135, 22)
        Me.CompanyNameTextEdit.StyleController = Me.DataLayoutControl1
        Me.CompanyNameTextEdit.TabIndex = 0
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.CompanyNameTextEdit, ConditionValidationRule1)
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "Company GST-Tin", True))
        Me.TextEdit1.Location = New System.Drawing.Point(151, 66)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(135, 22)
        Me.TextEdit1.StyleController = Me.DataLayoutControl1
        Me.TextEdit1.TabIndex = 2
        '
        'TextEdit2
        '
        Me.TextEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "Pan No", True))
        Me.TextEdit2.Location = New System.Drawing.Point(151, 118)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Size = New System.Drawing.Size(237, 22)
        Me.TextEdit2.StyleController = Me.DataLayoutControl1
        Me.TextEdit2.TabIndex = 4
        '
        'PhoneTextEdit
        '
        Me.PhoneTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "Phone", True))
        Me.PhoneTextEdit.Location = New System.Drawing.Point(151, 40)
        Me.PhoneTextEdit.Name = "PhoneTextEdit"
        Me.PhoneTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.PhoneTextEdit.Properties.Appearance.Options.UseFont = True
        Me.PhoneTextEdit.Properties.ContextImage = CType(resources.GetObject("PhoneTextEdit.Properties.ContextImage"), System.Drawing.Image)
        Me.PhoneTextEdit.Size = New System.Drawing.Size(135, 22)
        Me.PhoneTextEdit.StyleController = Me.DataLayoutControl1
        Me.PhoneTextEdit.TabIndex = 1
        '
        'PrefixTextEdit
        '
        Me.PrefixTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "New Sale Prefix", True))
        Me.PrefixTextEdit.Location = New System.Drawing.Point(154, 293)
        Me.PrefixTextEdit.Name = "PrefixTextEdit"
        Me.PrefixTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.PrefixTextEdit.Properties.Appearance.Options.UseFont = True
        Me.PrefixTextEdit.Size = New System.Drawing.Size(50, 22)
        Me.PrefixTextEdit.StyleController = Me.DataLayoutControl1
        Me.PrefixTextEdit.TabIndex = 2
        '
        'NotesTextEdit
        '
        Me.NotesTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "Notes", True))
        Me.NotesTextEdit.Location = New System.Drawing.Point(151, 14)
        Me.NotesTextEdit.Name = "NotesTextEdit"
        Me.NotesTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.NotesTextEdit.Properties.Appearance.Options.UseFont = True
        Me.NotesTextEdit.Size = New System.Drawing.Size(237, 22)
        Me.NotesTextEdit.StyleController = Me.DataLayoutControl1
        Me.NotesTextEdit.TabIndex = 7
        '
        'ExtraLineTextEdit
        '
        Me.ExtraLineTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "ExtraLine", True))
        Me.ExtraLineTextEdit.Location = New System.Drawing.Point(151, 40)
        Me.ExtraLineTextEdit.Name = "ExtraLineTextEdit"
        Me.ExtraLineTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ExtraLineTextEdit.Properties.Appearance.Options.UseFont = True
        Me.ExtraLineTextEdit.Size = New System.Drawing.Size(237, 22)
        Me.ExtraLineTextEdit.StyleController = Me.DataLayoutControl1
        Me.ExtraLineTextEdit.TabIndex = 8
        '
        'LogoPictureEdit
        '
        Me.LogoPictureEdit.Cursor = System.Windows.Forms.Cursors.Default
        Me.LogoPictureEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "Logo", True))
        Me.LogoPictureEdit.Location = New System.Drawing.Point(295, 14)
        Me.LogoPictureEdit.Name = "LogoPictureEdit"
        Me.LogoPictureEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LogoPictureEdit.Properties.Appearance.Options.UseFont = True
        Me.LogoPictureEdit.Properties.NullText = "Logo"
        Me.LogoPictureEdit.Properties.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.ByteArray
        Me.LogoPictureEdit.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.LogoPictureEdit.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.LogoPictureEdit.Properties.ZoomAccelerationFactor = 1.0R
        Me.LogoPictureEdit.Size = New System.Drawing.Size(93, 100)
        Me.LogoPictureEdit.StyleController = Me.DataLayoutControl1
        Me.LogoPictureEdit.TabIndex = 6
        '
        'CompanyAddressTextEdit
        '
        Me.CompanyAddressTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "CompanyAddress", True))
        Me.CompanyAddressTextEdit.Location = New System.Drawing.Point(151, 144)
        Me.CompanyAddressTextEdit.Name = "CompanyAddressTextEdit"
        Me.CompanyAddressTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CompanyAddressTextEdit.Properties.Appearance.Options.UseFont = True
        Me.CompanyAddressTextEdit.Size = New System.Drawing.Size(237, 304)
        Me.CompanyAddressTextEdit.StyleController = Me.DataLayoutControl1
        Me.CompanyAddressTextEdit.TabIndex = 5
        '
        'FromTextEdit
        '
        Me.FromTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "From", True))
        Me.FromTextEdit.Location = New System.Drawing.Point(151, 14)
        Me.FromTextEdit.Margin = New System.Windows.Forms.Padding(2)
        Me.FromTextEdit.Name = "FromTextEdit"
        Me.FromTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.FromTextEdit.Properties.Appearance.Options.UseFont = True
        Me.FromTextEdit.Size = New System.Drawing.Size(237, 22)
        Me.FromTextEdit.StyleController = Me.DataLayoutControl1
        Me.FromTextEdit.TabIndex = 0
        '
        'EmailPasswordTextEdit
        '
        Me.EmailPasswordTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "EmailPassword", True))
        Me.EmailPasswordTextEdit.Location = New System.Drawing.Point(151, 40)
        Me.EmailPasswordTextEdit.Margin = New System.Windows.Forms.Padding(2)
        Me.EmailPasswordTextEdit.Name = "EmailPasswordTextEdit"
        Me.EmailPasswordTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.EmailPasswordTextEdit.Properties.Appearance.Options.UseFont = True
        Me.EmailPasswordTextEdit.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.EmailPasswordTextEdit.Size = New System.Drawing.Size(237, 22)
        Me.EmailPasswordTextEdit.StyleController = Me.DataLayoutControl1
        Me.EmailPasswordTextEdit.TabIndex = 1
        '
        'EmailDisplayNameTextEdit
        '
        Me.EmailDisplayNameTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "EmailDisplayName", True))
        Me.EmailDisplayNameTextEdit.Location = New System.Drawing.Point(151, 66)
        Me.EmailDisplayNameTextEdit.Margin = New System.Windows.Forms.Padding(2)
        Me.EmailDisplayNameTextEdit.Name = "EmailDisplayNameTextEdit"
        Me.EmailDisplayNameTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.EmailDisplayNameTextEdit.Properties.Appearance.Options.UseFont = True
        Me.EmailDisplayNameTextEdit.Size = New System.Drawing.Size(237, 22)
        Me.EmailDisplayNameTextEdit.StyleController = Me.DataLayoutControl1
        Me.EmailDisplayNameTextEdit.TabIndex = 2
        '
        'EmailHostTextEdit
        '
        Me.EmailHostTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "EmailHost", True))
        Me.EmailHostTextEdit.Location = New System.Drawing.Point(151, 92)
        Me.EmailHostTextEdit.Margin = New System.Windows.Forms.Padding(2)
        Me.EmailHostTextEdit.Name = "EmailHostTextEdit"
        Me.EmailHostTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.EmailHostTextEdit.Properties.Appearance.Options.UseFont = True
        Me.EmailHostTextEdit.Size = New System.Drawing.Size(237, 22)
        Me.EmailHostTextEdit.StyleController = Me.DataLayoutControl1
        Me.EmailHostTextEdit.TabIndex = 5
        '
        'TextEdit6
        '
        Me.TextEdit6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "New Receipt Prefix", True))
        Me.TextEdit6.Location = New System.Drawing.Point(154, 319)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Size = New System.Drawing.Size(50, 22)
        Me.TextEdit6.StyleController = Me.DataLayoutControl1
        Me.TextEdit6.TabIndex = 3
        '
        'TextEdit5
        '
        Me.TextEdit5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "New Expense Prefix", True))
        Me.TextEdit5.Location = New System.Drawing.Point(154, 345)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit5.Properties.Appearance.Options.UseFont = True
        Me.TextEdit5.Size = New System.Drawing.Size(50, 22)
        Me.TextEdit5.StyleController = Me.DataLayoutControl1
        Me.TextEdit5.TabIndex = 4
        '
        'CheckEdit1
        '
        Me.CheckEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "Send Invoice Copy To Me", True))
        Me.CheckEdit1.Location = New System.Drawing.Point(57, 121)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.Caption = "Send One Copy to Me"
        Me.CheckEdit1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.CheckEdit1.Size = New System.Drawing.Size(154, 20)
        Me.CheckEdit1.StyleController = Me.DataLayoutControl1
        Me.CheckEdit1.TabIndex = 5
        '
        'SpinEdit1
        '
        Me.SpinEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "Invoice Length", True))
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit1.Location = New System.Drawing.Point(154, 267)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SpinEdit1.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit1.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.SpinEdit1.Properties.Mask.EditMask = "N0"
        Me.SpinEdit1.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {7, 0, 0, 0})
        Me.SpinEdit1.Size = New System.Drawing.Size(50, 22)
        Me.SpinEdit1.StyleController = Me.DataLayoutControl1
        Me.SpinEdit1.TabIndex = 1
        '
        'CompanyStateComboBoxEdit
        '
        Me.CompanyStateComboBoxEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "CompanyState", True))
        Me.CompanyStateComboBoxEdit.Location = New System.Drawing.Point(151, 92)
        Me.CompanyStateComboBoxEdit.Name = "CompanyStateComboBoxEdit"
        Me.CompanyStateComboBoxEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CompanyStateComboBoxEdit.Properties.Appearance.Options.UseFont = True
        Me.CompanyStateComboBoxEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CompanyStateComboBoxEdit.Properties.Sorted = True
        Me.CompanyStateComboBoxEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CompanyStateComboBoxEdit.Size = New System.Drawing.Size(135, 22)
        Me.CompanyStateComboBoxEdit.StyleController = Me.DataLayoutControl1
        Me.CompanyStateComboBoxEdit.TabIndex = 3
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.CompanyStateComboBoxEdit, ConditionValidationRule2)
        '
        'MemoExEdit1
        '
        Me.MemoExEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "Tearm&Condition", True))
        Me.MemoExEdit1.Location = New System.Drawing.Point(151, 66)
        Me.MemoExEdit1.MenuManager = Me.BarManager1
        Me.MemoExEdit1.Name = "MemoExEdit1"
        Me.MemoExEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.MemoExEdit1.Properties.Appearance.Options.UseFont = True
        Me.MemoExEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEdit1.Size = New System.Drawing.Size(237, 22)
        Me.MemoExEdit1.StyleController = Me.DataLayoutControl1
        Me.MemoExEdit1.TabIndex = 9
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1})
        Me.BarManager1.MaxItemId = 1
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(411, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 517)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(411, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 517)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(411, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 517)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'TextEdit3
        '
        Me.TextEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "New Sale Last", True))
        Me.TextEdit3.Location = New System.Drawing.Point(335, 267)
        Me.TextEdit3.MenuManager = Me.BarManager1
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit3.Properties.Mask.EditMask = "N0"
        Me.TextEdit3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit3.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit3.Size = New System.Drawing.Size(50, 20)
        Me.TextEdit3.StyleController = Me.DataLayoutControl1
        Me.TextEdit3.TabIndex = 32
        '
        'TextEdit4
        '
        Me.TextEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "New Receipt Last", True))
        Me.TextEdit4.Location = New System.Drawing.Point(335, 291)
        Me.TextEdit4.MenuManager = Me.BarManager1
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit4.Properties.Mask.EditMask = "N0"
        Me.TextEdit4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit4.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit4.Size = New System.Drawing.Size(50, 20)
        Me.TextEdit4.StyleController = Me.DataLayoutControl1
        Me.TextEdit4.TabIndex = 33
        '
        'TextEdit7
        '
        Me.TextEdit7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "New Expense Last", True))
        Me.TextEdit7.Location = New System.Drawing.Point(335, 315)
        Me.TextEdit7.MenuManager = Me.BarManager1
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit7.Properties.Mask.EditMask = "N0"
        Me.TextEdit7.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit7.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit7.Size = New System.Drawing.Size(50, 20)
        Me.TextEdit7.StyleController = Me.DataLayoutControl1
        Me.TextEdit7.TabIndex = 34
        '
        'TextEdit8
        '
        Me.TextEdit8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "Qt_Perfix", True))
        Me.TextEdit8.Location = New System.Drawing.Point(154, 397)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit8.Properties.Appearance.Options.UseFont = True
        Me.TextEdit8.Size = New System.Drawing.Size(50, 22)
        Me.TextEdit8.StyleController = Me.DataLayoutControl1
        Me.TextEdit8.TabIndex = 4
        '
        'TextEdit9
        '
        Me.TextEdit9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "DelivryChallan_Perfix", True))
        Me.TextEdit9.Location = New System.Drawing.Point(154, 371)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Size = New System.Drawing.Size(50, 22)
        Me.TextEdit9.StyleController = Me.DataLayoutControl1
        Me.TextEdit9.TabIndex = 4
        '
        'TextEdit10
        '
        Me.TextEdit10.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "Qt_Last", True))
        Me.TextEdit10.Location = New System.Drawing.Point(335, 363)
        Me.TextEdit10.MenuManager = Me.BarManager2
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit10.Properties.Mask.EditMask = "N0"
        Me.TextEdit10.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit10.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit10.Size = New System.Drawing.Size(50, 20)
        Me.TextEdit10.StyleController = Me.DataLayoutControl1
        Me.TextEdit10.TabIndex = 33
        Me.TextEdit10.Visible = False
        '
        'BarManager2
        '
        Me.BarManager2.DockControls.Add(Me.BarDockControl1)
        Me.BarManager2.DockControls.Add(Me.BarDockControl2)
        Me.BarManager2.DockControls.Add(Me.BarDockControl3)
        Me.BarManager2.DockControls.Add(Me.BarDockControl4)
        Me.BarManager2.Form = Me
        Me.BarManager2.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem2})
        Me.BarManager2.MaxItemId = 1
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Manager = Me.BarManager2
        Me.BarDockControl1.Size = New System.Drawing.Size(411, 0)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 517)
        Me.BarDockControl2.Manager = Me.BarManager2
        Me.BarDockControl2.Size = New System.Drawing.Size(411, 0)
        '
        'BarDockControl3
        '
        Me.BarDockControl3.CausesValidation = False
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl3.Manager = Me.BarManager2
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 517)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(411, 0)
        Me.BarDockControl4.Manager = Me.BarManager2
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 517)
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Id = 0
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'TextEdit28
        '
        Me.TextEdit28.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "DeliveryChallnLast", True))
        Me.TextEdit28.Location = New System.Drawing.Point(335, 339)
        Me.TextEdit28.MenuManager = Me.BarManager3
        Me.TextEdit28.Name = "TextEdit28"
        Me.TextEdit28.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit28.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit28.Properties.Mask.EditMask = "N0"
        Me.TextEdit28.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit28.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit28.Size = New System.Drawing.Size(50, 20)
        Me.TextEdit28.StyleController = Me.DataLayoutControl1
        Me.TextEdit28.TabIndex = 33
        Me.TextEdit28.Visible = False
        '
        'BarManager3
        '
        Me.BarManager3.DockControls.Add(Me.BarDockControl5)
        Me.BarManager3.DockControls.Add(Me.BarDockControl6)
        Me.BarManager3.DockControls.Add(Me.BarDockControl7)
        Me.BarManager3.DockControls.Add(Me.BarDockControl8)
        Me.BarManager3.Form = Me
        Me.BarManager3.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem3})
        Me.BarManager3.MaxItemId = 1
        '
        'BarDockControl5
        '
        Me.BarDockControl5.CausesValidation = False
        Me.BarDockControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl5.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl5.Manager = Me.BarManager3
        Me.BarDockControl5.Size = New System.Drawing.Size(411, 0)
        '
        'BarDockControl6
        '
        Me.BarDockControl6.CausesValidation = False
        Me.BarDockControl6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl6.Location = New System.Drawing.Point(0, 517)
        Me.BarDockControl6.Manager = Me.BarManager3
        Me.BarDockControl6.Size = New System.Drawing.Size(411, 0)
        '
        'BarDockControl7
        '
        Me.BarDockControl7.CausesValidation = False
        Me.BarDockControl7.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl7.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl7.Manager = Me.BarManager3
        Me.BarDockControl7.Size = New System.Drawing.Size(0, 517)
        '
        'BarDockControl8
        '
        Me.BarDockControl8.CausesValidation = False
        Me.BarDockControl8.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl8.Location = New System.Drawing.Point(411, 0)
        Me.BarDockControl8.Manager = Me.BarManager3
        Me.BarDockControl8.Size = New System.Drawing.Size(0, 517)
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem1"
        Me.BarButtonItem3.Id = 0
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'TextEdit46
        '
        Me.TextEdit46.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "Alter_SMS", True))
        Me.TextEdit46.Location = New System.Drawing.Point(151, 92)
        Me.TextEdit46.Name = "TextEdit46"
        Me.TextEdit46.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit46.Properties.Appearance.Options.UseFont = True
        Me.TextEdit46.Size = New System.Drawing.Size(237, 22)
        Me.TextEdit46.StyleController = Me.DataLayoutControl1
        Me.TextEdit46.TabIndex = 10
        '
        'TextEdit47
        '
        Me.TextEdit47.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "Alert_Email", True))
        Me.TextEdit47.Location = New System.Drawing.Point(151, 118)
        Me.TextEdit47.Name = "TextEdit47"
        Me.TextEdit47.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit47.Properties.Appearance.Options.UseFont = True
        Me.TextEdit47.Size = New System.Drawing.Size(237, 22)
        Me.TextEdit47.StyleController = Me.DataLayoutControl1
        Me.TextEdit47.TabIndex = 11
        '
        'txtGstPer
        '
        Me.txtGstPer.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "GstPer", True))
        Me.txtGstPer.EditValue = ""
        Me.txtGstPer.Location = New System.Drawing.Point(151, 144)
        Me.txtGstPer.MenuManager = Me.BarManager4
        Me.txtGstPer.Name = "txtGstPer"
        Me.txtGstPer.Properties.Appearance.Options.UseTextOptions = True
        Me.txtGstPer.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtGstPer.Properties.Mask.EditMask = "N0"
        Me.txtGstPer.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtGstPer.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtGstPer.Size = New System.Drawing.Size(237, 20)
        Me.txtGstPer.StyleController = Me.DataLayoutControl1
        Me.txtGstPer.TabIndex = 33
        '
        'BarManager4
        '
        Me.BarManager4.DockControls.Add(Me.BarDockControl9)
        Me.BarManager4.DockControls.Add(Me.BarDockControl10)
        Me.BarManager4.DockControls.Add(Me.BarDockControl11)
        Me.BarManager4.DockControls.Add(Me.BarDockControl12)
        Me.BarManager4.Form = Me
        Me.BarManager4.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem6})
        Me.BarManager4.MaxItemId = 1
        '
        'BarDockControl9
        '
        Me.BarDockControl9.CausesValidation = False
        Me.BarDockControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl9.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl9.Manager = Me.BarManager4
        Me.BarDockControl9.Size = New System.Drawing.Size(411, 0)
        '
        'BarDockControl10
        '
        Me.BarDockControl10.CausesValidation = False
        Me.BarDockControl10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl10.Location = New System.Drawing.Point(0, 517)
        Me.BarDockControl10.Manager = Me.BarManager4
        Me.BarDockControl10.Size = New System.Drawing.Size(411, 0)
        '
        'BarDockControl11
        '
        Me.BarDockControl11.CausesValidation = False
        Me.BarDockControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl11.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl11.Manager = Me.BarManager4
        Me.BarDockControl11.Size = New System.Drawing.Size(0, 517)
        '
        'BarDockControl12
        '
        Me.BarDockControl12.CausesValidation = False
        Me.BarDockControl12.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl12.Location = New System.Drawing.Point(411, 0)
        Me.BarDockControl12.Manager = Me.BarManager4
        Me.BarDockControl12.Size = New System.Drawing.Size(0, 517)
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem1"
        Me.BarButtonItem6.Id = 0
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'CheckEdit11
        '
        Me.CheckEdit11.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "IsClientSms", True))
        Me.CheckEdit11.Location = New System.Drawing.Point(24, 216)
        Me.CheckEdit11.Name = "CheckEdit11"
        Me.CheckEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CheckEdit11.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit11.Properties.Caption = "Is Sent Cilent Sms?"
        Me.CheckEdit11.Size = New System.Drawing.Size(236, 20)
        Me.CheckEdit11.StyleController = Me.DataLayoutControl1
        Me.CheckEdit11.TabIndex = 0
        '
        'CheckEdit12
        '
        Me.CheckEdit12.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "IsToken", True))
        Me.CheckEdit12.Location = New System.Drawing.Point(24, 192)
        Me.CheckEdit12.Name = "CheckEdit12"
        Me.CheckEdit12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CheckEdit12.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit12.Properties.Caption = "Is Token ?"
        Me.CheckEdit12.Size = New System.Drawing.Size(180, 20)
        Me.CheckEdit12.StyleController = Me.DataLayoutControl1
        Me.CheckEdit12.TabIndex = 35
        '
        'CheckEdit14
        '
        Me.CheckEdit14.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "IsExtraName", True))
        Me.CheckEdit14.Location = New System.Drawing.Point(208, 168)
        Me.CheckEdit14.Name = "CheckEdit14"
        Me.CheckEdit14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CheckEdit14.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit14.Properties.Caption = "Is Extra Name Display?"
        Me.CheckEdit14.Size = New System.Drawing.Size(180, 20)
        Me.CheckEdit14.StyleController = Me.DataLayoutControl1
        Me.CheckEdit14.TabIndex = 35
        '
        'TextEdit48
        '
        Me.TextEdit48.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "CN_Last", True))
        Me.TextEdit48.Location = New System.Drawing.Point(335, 387)
        Me.TextEdit48.Name = "TextEdit48"
        Me.TextEdit48.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit48.Properties.Appearance.Options.UseFont = True
        Me.TextEdit48.Size = New System.Drawing.Size(50, 22)
        Me.TextEdit48.StyleController = Me.DataLayoutControl1
        Me.TextEdit48.TabIndex = 4
        '
        'TextEdit70
        '
        Me.TextEdit70.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "CN_Perfix", True))
        Me.TextEdit70.Location = New System.Drawing.Point(154, 423)
        Me.TextEdit70.Name = "TextEdit70"
        Me.TextEdit70.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit70.Properties.Appearance.Options.UseFont = True
        Me.TextEdit70.Size = New System.Drawing.Size(50, 22)
        Me.TextEdit70.StyleController = Me.DataLayoutControl1
        Me.TextEdit70.TabIndex = 4
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, -84)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(412, 556)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AllowDrawBackground = False
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.TabbedControlGroup1, Me.LayoutControlItem9})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "autoGeneratedGroup0"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(392, 536)
        '
        'TabbedControlGroup1
        '
        Me.TabbedControlGroup1.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabbedControlGroup1.AppearanceGroup.Options.UseFont = True
        Me.TabbedControlGroup1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabbedControlGroup1.AppearanceItemCaption.Options.UseFont = True
        Me.TabbedControlGroup1.AppearanceTabPage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabbedControlGroup1.AppearanceTabPage.Header.Options.UseFont = True
        Me.TabbedControlGroup1.AppearanceTabPage.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup1.AppearanceTabPage.HeaderActive.Options.UseFont = True
        Me.TabbedControlGroup1.AppearanceTabPage.HeaderDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup1.AppearanceTabPage.HeaderDisabled.Options.UseFont = True
        Me.TabbedControlGroup1.AppearanceTabPage.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup1.AppearanceTabPage.HeaderHotTracked.Options.UseFont = True
        Me.TabbedControlGroup1.AppearanceTabPage.PageClient.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup1.AppearanceTabPage.PageClient.Options.UseFont = True
        Me.TabbedControlGroup1.Location = New System.Drawing.Point(0, 48)
        Me.TabbedControlGroup1.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup1.SelectedTabPage = Me.LayoutControlGroup3
        Me.TabbedControlGroup1.SelectedTabPageIndex = 1
    End Sub

End Class
