Partial Class NewCompany
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewCompany))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.PictureEdit2.TabIndex = 6
        Me.PictureEdit2.Visible = False
        Me.MemoEdit2.Location = New System.Drawing.Point(135, 211)
        Me.MemoEdit2.Name = "MemoEdit2"
        Me.MemoEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.MemoEdit2.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit2.Size = New System.Drawing.Size(260, 78)
        Me.MemoEdit2.StyleController = Me.DataLayoutControl3
        Me.MemoEdit2.TabIndex = 5
        Me.MemoEdit2.Visible = False
        Me.TextEdit36.Location = New System.Drawing.Point(135, 81)
        Me.TextEdit36.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit36.Name = "TextEdit36"
        Me.TextEdit36.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit36.Properties.Appearance.Options.UseFont = True
        Me.TextEdit36.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit36.StyleController = Me.DataLayoutControl3
        Me.TextEdit36.TabIndex = 0
        Me.TextEdit36.Visible = False
        Me.TextEdit37.Location = New System.Drawing.Point(135, 107)
        Me.TextEdit37.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit37.Name = "TextEdit37"
        Me.TextEdit37.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit37.Properties.Appearance.Options.UseFont = True
        Me.TextEdit37.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.TextEdit37.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit37.StyleController = Me.DataLayoutControl3
        Me.TextEdit37.TabIndex = 1
        Me.TextEdit37.Visible = False
        Me.TextEdit38.Location = New System.Drawing.Point(135, 133)
        Me.TextEdit38.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit38.Name = "TextEdit38"
        Me.TextEdit38.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit38.Properties.Appearance.Options.UseFont = True
        Me.TextEdit38.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit38.StyleController = Me.DataLayoutControl3
        Me.TextEdit38.TabIndex = 2
        Me.TextEdit38.Visible = False
        Me.TextEdit39.Location = New System.Drawing.Point(135, 159)
        Me.TextEdit39.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit39.Name = "TextEdit39"
        Me.TextEdit39.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit39.Properties.Appearance.Options.UseFont = True
        Me.TextEdit39.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit39.StyleController = Me.DataLayoutControl3
        Me.TextEdit39.TabIndex = 5
        Me.TextEdit39.Visible = False
        Me.TextEdit40.Location = New System.Drawing.Point(138, 238)
        Me.TextEdit40.Name = "TextEdit40"
        Me.TextEdit40.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit40.Properties.Appearance.Options.UseFont = True
        Me.TextEdit40.Size = New System.Drawing.Size(64, 22)
        Me.TextEdit40.StyleController = Me.DataLayoutControl3
        Me.TextEdit40.TabIndex = 3
        Me.TextEdit40.Visible = False
        Me.TextEdit41.Location = New System.Drawing.Point(138, 264)
        Me.TextEdit41.Name = "TextEdit41"
        Me.TextEdit41.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit41.Properties.Appearance.Options.UseFont = True
        Me.TextEdit41.Size = New System.Drawing.Size(64, 22)
        Me.TextEdit41.StyleController = Me.DataLayoutControl3
        Me.TextEdit41.TabIndex = 4
        Me.TextEdit41.Visible = False
        Me.CheckEdit6.Location = New System.Drawing.Point(140, 188)
        Me.CheckEdit6.Name = "CheckEdit6"
        Me.CheckEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CheckEdit6.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit6.Properties.Caption = "Send One Copy to Me"
        Me.CheckEdit6.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.CheckEdit6.Size = New System.Drawing.Size(194, 20)
        Me.CheckEdit6.StyleController = Me.DataLayoutControl3
        Me.CheckEdit6.TabIndex = 5
        Me.CheckEdit6.Visible = False
        Me.SpinEdit3.EditValue = New Decimal(CType(0, Long))
        Me.SpinEdit3.Location = New System.Drawing.Point(138, 186)
        Me.SpinEdit3.Name = "SpinEdit3"
        Me.SpinEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SpinEdit3.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SpinEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit3.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.SpinEdit3.Properties.Mask.EditMask = "N0"
        Me.SpinEdit3.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.SpinEdit3.Properties.MaxValue = New Decimal(New Integer() {7, 0, 0, 0})
        Me.SpinEdit3.Size = New System.Drawing.Size(64, 22)
        Me.SpinEdit3.StyleController = Me.DataLayoutControl3
        Me.SpinEdit3.TabIndex = 1
        Me.SpinEdit3.Visible = False
        Me.ComboBoxEdit2.Location = New System.Drawing.Point(135, 159)
        Me.ComboBoxEdit2.Name = "ComboBoxEdit2"
        Me.ComboBoxEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ComboBoxEdit2.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit2.Properties.Sorted = True
        Me.ComboBoxEdit2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit2.Size = New System.Drawing.Size(146, 22)
        Me.ComboBoxEdit2.StyleController = Me.DataLayoutControl3
        Me.ComboBoxEdit2.TabIndex = 3
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider3.SetValidationRule(Me.ComboBoxEdit2, ConditionValidationRule1)
        Me.ComboBoxEdit2.Visible = False
        Me.MemoExEdit3.Location = New System.Drawing.Point(135, 133)
        Me.MemoExEdit3.MenuManager = Me.BarManager3
        Me.MemoExEdit3.Name = "MemoExEdit3"
        Me.MemoExEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.MemoExEdit3.Properties.Appearance.Options.UseFont = True
        Me.MemoExEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEdit3.Size = New System.Drawing.Size(260, 22)
        Me.MemoExEdit3.StyleController = Me.DataLayoutControl3
        Me.MemoExEdit3.TabIndex = 9
        Me.TextEdit42.Location = New System.Drawing.Point(317, 186)
        Me.TextEdit42.MenuManager = Me.BarManager3
        Me.TextEdit42.Name = "TextEdit42"
        Me.TextEdit42.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit42.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit42.Properties.Mask.EditMask = "N0"
        Me.TextEdit42.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit42.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit42.Size = New System.Drawing.Size(75, 20)
        Me.TextEdit42.StyleController = Me.DataLayoutControl3
        Me.TextEdit42.TabIndex = 32
        Me.TextEdit42.Visible = False
        Me.TextEdit43.Location = New System.Drawing.Point(317, 210)
        Me.TextEdit43.MenuManager = Me.BarManager3
        Me.TextEdit43.Name = "TextEdit43"
        Me.TextEdit43.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit43.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit43.Properties.Mask.EditMask = "N0"
        Me.TextEdit43.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit43.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit43.Size = New System.Drawing.Size(75, 20)
        Me.TextEdit43.StyleController = Me.DataLayoutControl3
        Me.TextEdit43.TabIndex = 34
        Me.TextEdit43.Visible = False
        Me.TextEdit44.Location = New System.Drawing.Point(123, 305)
        Me.TextEdit44.Name = "TextEdit44"
        Me.TextEdit44.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit44.Properties.Appearance.Options.UseFont = True
        Me.TextEdit44.Size = New System.Drawing.Size(284, 22)
        Me.TextEdit44.StyleController = Me.DataLayoutControl3
        Me.TextEdit44.TabIndex = 4
        Me.TextEdit45.Location = New System.Drawing.Point(123, 331)
        Me.TextEdit45.Name = "TextEdit45"
        Me.TextEdit45.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit45.Properties.Appearance.Options.UseFont = True
        Me.TextEdit45.Size = New System.Drawing.Size(284, 22)
        Me.TextEdit45.StyleController = Me.DataLayoutControl3
        Me.TextEdit45.TabIndex = 4
        Me.LayoutControlGroup14.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup14.GroupBordersVisible = False
        Me.LayoutControlGroup14.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup15, Me.LayoutControlItem65, Me.LayoutControlItem66})
        Me.LayoutControlGroup14.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup14.Name = "Root"
        Me.LayoutControlGroup14.Size = New System.Drawing.Size(419, 385)
        Me.LayoutControlGroup14.TextVisible = False
        Me.LayoutControlGroup15.AllowDrawBackground = False
        Me.LayoutControlGroup15.GroupBordersVisible = False
        Me.LayoutControlGroup15.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.TabbedControlGroup3, Me.LayoutControlItem64})
        Me.LayoutControlGroup15.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup15.Name = "autoGeneratedGroup0"
        Me.LayoutControlGroup15.Size = New System.Drawing.Size(399, 293)
        Me.TabbedControlGroup3.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabbedControlGroup3.AppearanceGroup.Options.UseFont = True
        Me.TabbedControlGroup3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabbedControlGroup3.AppearanceItemCaption.Options.UseFont = True
        Me.TabbedControlGroup3.AppearanceTabPage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabbedControlGroup3.AppearanceTabPage.Header.Options.UseFont = True
        Me.TabbedControlGroup3.AppearanceTabPage.HeaderActive.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup3.AppearanceTabPage.HeaderActive.Options.UseFont = True
        Me.TabbedControlGroup3.AppearanceTabPage.HeaderDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup3.AppearanceTabPage.HeaderDisabled.Options.UseFont = True
        Me.TabbedControlGroup3.AppearanceTabPage.HeaderHotTracked.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup3.AppearanceTabPage.HeaderHotTracked.Options.UseFont = True
        Me.TabbedControlGroup3.AppearanceTabPage.PageClient.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TabbedControlGroup3.AppearanceTabPage.PageClient.Options.UseFont = True
        Me.TabbedControlGroup3.Location = New System.Drawing.Point(0, 31)
        Me.TabbedControlGroup3.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup3.SelectedTabPage = Me.LayoutControlGroup16
        Me.TabbedControlGroup3.SelectedTabPageIndex = 1
        Me.TabbedControlGroup3.Size = New System.Drawing.Size(399, 262)
        Me.TabbedControlGroup3.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup18, Me.LayoutControlGroup16, Me.LayoutControlGroup19})
        Me.LayoutControlGroup16.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem24, Me.LayoutControlItem41, Me.LayoutControlItem42, Me.LayoutControlItem43, Me.LayoutControlItem44, Me.LayoutControlGroup17})
        Me.LayoutControlGroup16.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup16.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup16.Size = New System.Drawing.Size(375, 212)
        Me.LayoutControlGroup16.Text = "Extra"
        Me.LayoutControlItem24.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem24.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem24.Control = Me.TextEdit34
        Me.LayoutControlItem24.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem24.Name = "ItemForNotes"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem24.Text = "Notes"
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(108, 16)
        Me.LayoutControlItem41.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem41.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem41.Control = Me.TextEdit35
        Me.LayoutControlItem41.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem41.Name = "ItemForExtraLine"
        Me.LayoutControlItem41.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem41.Text = "Extra Line"
        Me.LayoutControlItem41.TextSize = New System.Drawing.Size(108, 16)
        Me.LayoutControlItem42.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem42.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem42.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem42.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItem42.Control = Me.MemoExEdit3
        Me.LayoutControlItem42.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem42.Name = "ItemForTearm&Condition"
        Me.LayoutControlItem42.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem42.Text = "Tearm && Condition"
        Me.LayoutControlItem42.TextSize = New System.Drawing.Size(108, 16)
        Me.LayoutControlItem43.Control = Me.SeparatorControl3
        Me.LayoutControlItem43.CustomizationFormText = "Identification"
        Me.LayoutControlItem43.Location = New System.Drawing.Point(212, 78)
        Me.LayoutControlItem43.Name = "LayoutControlItem7"
        Me.LayoutControlItem43.Size = New System.Drawing.Size(163, 24)
        Me.LayoutControlItem43.Text = "Invoice"
        Me.LayoutControlItem43.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem43.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem43.TextToControlDistance = 0
        Me.LayoutControlItem43.TextVisible = False
        Me.LayoutControlItem44.Control = Me.CheckEdit5
        Me.LayoutControlItem44.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem44.Name = "LayoutControlItem11"
        Me.LayoutControlItem44.Size = New System.Drawing.Size(212, 24)
        Me.LayoutControlItem44.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem44.TextVisible = False
        Me.LayoutControlGroup17.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem45, Me.LayoutControlItem46, Me.LayoutControlItem47, Me.LayoutControlItem48, Me.LayoutControlItem49, Me.LayoutControlItem51})
        Me.LayoutControlGroup17.Location = New System.Drawing.Point(0, 102)
        Me.LayoutControlGroup17.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup17.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup17.Size = New System.Drawing.Size(375, 110)
        Me.LayoutControlGroup17.TextVisible = False
        Me.LayoutControlGroup17.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Me.LayoutControlItem45.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem45.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem45.Control = Me.SpinEdit3
        Me.LayoutControlItem45.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem45.Name = "ItemForInvoice Length"
        Me.LayoutControlItem45.Size = New System.Drawing.Size(179, 26)
        Me.LayoutControlItem45.Text = "Length"
        Me.LayoutControlItem45.TextSize = New System.Drawing.Size(108, 16)
        Me.LayoutControlItem46.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem46.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem46.Control = Me.TextEdit33
        Me.LayoutControlItem46.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem46.Name = "ItemForPrefix"
        Me.LayoutControlItem46.Size = New System.Drawing.Size(179, 26)
        Me.LayoutControlItem46.Text = "Sale"
        Me.LayoutControlItem46.TextSize = New System.Drawing.Size(108, 16)
        Me.LayoutControlItem47.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem47.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem47.Control = Me.TextEdit41
        Me.LayoutControlItem47.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem47.Name = "ItemForExpense Prefix"
        Me.LayoutControlItem47.Size = New System.Drawing.Size(179, 26)
        Me.LayoutControlItem47.Text = "Expense"
        Me.LayoutControlItem47.TextSize = New System.Drawing.Size(108, 16)
        Me.LayoutControlItem48.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem48.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem48.Control = Me.TextEdit40
        Me.LayoutControlItem48.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem48.Name = "ItemForReceipt Prefix"
        Me.LayoutControlItem48.Size = New System.Drawing.Size(179, 26)
        Me.LayoutControlItem48.Text = "Receipt"
        Me.LayoutControlItem48.TextSize = New System.Drawing.Size(108, 16)
        Me.LayoutControlItem49.Control = Me.TextEdit42
        Me.LayoutControlItem49.Location = New System.Drawing.Point(179, 0)
        Me.LayoutControlItem49.Name = "ItemForNew Sale Last"
        Me.LayoutControlItem49.Size = New System.Drawing.Size(190, 24)
        Me.LayoutControlItem49.Text = " Sale Sequence"
        Me.LayoutControlItem49.TextSize = New System.Drawing.Size(108, 16)
        Me.LayoutControlItem51.Control = Me.TextEdit43
        Me.LayoutControlItem51.Location = New System.Drawing.Point(179, 24)
        Me.LayoutControlItem51.Name = "ItemForNew Expense Last"
        Me.LayoutControlItem51.Size = New System.Drawing.Size(190, 80)
        Me.LayoutControlItem51.Text = "Expense Sequence"
        Me.LayoutControlItem51.TextSize = New System.Drawing.Size(108, 16)
        Me.LayoutControlGroup18.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem52, Me.LayoutControlItem53, Me.LayoutControlItem54, Me.LayoutControlItem55, Me.LayoutControlItem56, Me.LayoutControlItem57, Me.LayoutControlItem58})
        Me.LayoutControlGroup18.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup18.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup18.Size = New System.Drawing.Size(375, 212)
        Me.LayoutControlGroup18.Text = "Details"
        Me.LayoutControlItem52.AllowHtmlStringInCaption = True
        Me.LayoutControlItem52.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem52.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem52.Control = Me.TextEdit29
        Me.LayoutControlItem52.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem52.Name = "ItemForCompanyName"
        Me.LayoutControlItem52.Size = New System.Drawing.Size(261, 26)
        Me.LayoutControlItem52.Text = "Company  Name<color=red>*</color>"
        Me.LayoutControlItem52.TextSize = New System.Drawing.Size(108, 16)
        Me.LayoutControlItem53.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem53.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem53.Control = Me.TextEdit32
        Me.LayoutControlItem53.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem53.Name = "ItemForPhone"
        Me.LayoutControlItem53.Size = New System.Drawing.Size(261, 26)
        Me.LayoutControlItem53.Text = "Phone"
        Me.LayoutControlItem53.TextSize = New System.Drawing.Size(108, 16)
        Me.LayoutControlItem54.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem54.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem54.Control = Me.TextEdit30
        Me.LayoutControlItem54.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem54.Name = "ItemForCompany GST-Tin"
        Me.LayoutControlItem54.Size = New System.Drawing.Size(261, 26)
        Me.LayoutControlItem54.Text = "GST-Tin No"
        Me.LayoutControlItem54.TextSize = New System.Drawing.Size(108, 16)
        Me.LayoutControlItem55.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem55.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem55.Control = Me.ComboBoxEdit2
        Me.LayoutControlItem55.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem55.Name = "ItemForCompanyState"
        Me.LayoutControlItem55.Size = New System.Drawing.Size(261, 26)
        Me.LayoutControlItem55.Text = "State"
        Me.LayoutControlItem55.TextSize = New System.Drawing.Size(108, 16)
        Me.LayoutControlItem56.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem56.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem56.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem56.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItem56.Control = Me.MemoEdit2
        Me.LayoutControlItem56.Location = New System.Drawing.Point(0, 130)
        Me.LayoutControlItem56.MinSize = New System.Drawing.Size(105, 20)
        Me.LayoutControlItem56.Name = "ItemForCompanyAddress"
        Me.LayoutControlItem56.Size = New System.Drawing.Size(375, 82)
        Me.LayoutControlItem56.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem56.Text = "Address"
        Me.LayoutControlItem56.TextSize = New System.Drawing.Size(108, 16)
        Me.LayoutControlItem57.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem57.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItem57.Control = Me.PictureEdit2
        Me.LayoutControlItem57.Location = New System.Drawing.Point(261, 0)
        Me.LayoutControlItem57.Name = "ItemForLogo"
        Me.LayoutControlItem57.Padding = New DevExpress.XtraLayout.Utils.Padding(7, 2, 2, 2)
        Me.LayoutControlItem57.Size = New System.Drawing.Size(114, 104)
        Me.LayoutControlItem57.StartNewLine = True
        Me.LayoutControlItem57.Text = "Logo"
        Me.LayoutControlItem57.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem57.TextVisible = False
        Me.LayoutControlItem58.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem58.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem58.Control = Me.TextEdit31
        Me.LayoutControlItem58.Location = New System.Drawing.Point(0, 104)
        Me.LayoutControlItem58.Name = "ItemForPan No"
        Me.LayoutControlItem58.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem58.Text = "Pan No"
        Me.LayoutControlItem58.TextSize = New System.Drawing.Size(108, 16)
        Me.LayoutControlGroup19.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem59, Me.LayoutControlItem60, Me.LayoutControlItem61, Me.LayoutControlItem62, Me.EmptySpaceItem5, Me.LayoutControlItem63, Me.EmptySpaceItem6})
        Me.LayoutControlGroup19.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup19.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup19.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup19.Size = New System.Drawing.Size(375, 212)
        Me.LayoutControlGroup19.Text = "Email"
        Me.LayoutControlItem59.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem59.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem59.Control = Me.TextEdit36
        Me.LayoutControlItem59.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem59.Name = "ItemForFrom"
        Me.LayoutControlItem59.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem59.Text = "From"
        Me.LayoutControlItem59.TextSize = New System.Drawing.Size(108, 16)
        Me.LayoutControlItem60.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem60.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem60.Control = Me.TextEdit37
        Me.LayoutControlItem60.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem60.Name = "ItemForEmailPassword"
        Me.LayoutControlItem60.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem60.Text = "Password"
        Me.LayoutControlItem60.TextSize = New System.Drawing.Size(108, 16)
        Me.LayoutControlItem61.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem61.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem61.Control = Me.TextEdit38
        Me.LayoutControlItem61.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem61.Name = "ItemForEmailDisplayName"
        Me.LayoutControlItem61.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem61.Text = "Display Name"
        Me.LayoutControlItem61.TextSize = New System.Drawing.Size(108, 16)
        Me.LayoutControlItem62.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem62.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem62.Control = Me.TextEdit39
        Me.LayoutControlItem62.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem62.Name = "ItemForEmailHost"
        Me.LayoutControlItem62.Size = New System.Drawing.Size(375, 26)
        Me.LayoutControlItem62.Text = "Host"
        Me.LayoutControlItem62.TextSize = New System.Drawing.Size(108, 16)
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.EmptySpaceItem5.AppearanceItemCaption.Options.UseFont = True
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 104)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(116, 108)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem63.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem63.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem63.Control = Me.CheckEdit6
        Me.LayoutControlItem63.Location = New System.Drawing.Point(116, 104)
        Me.LayoutControlItem63.Name = "ItemForSend Invoice Copy To Me"
        Me.LayoutControlItem63.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 2)
        Me.LayoutControlItem63.Size = New System.Drawing.Size(198, 108)
        Me.LayoutControlItem63.Text = "Send Invoice Copy To Me"
        Me.LayoutControlItem63.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem63.TextVisible = False
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.EmptySpaceItem6.AppearanceItemCaption.Options.UseFont = True
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(314, 104)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(61, 108)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem64.Control = Me.LabelControl3
        Me.LayoutControlItem64.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem64.Name = "LayoutControlItem9"
        Me.LayoutControlItem64.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LayoutControlItem64.Size = New System.Drawing.Size(399, 31)
        Me.LayoutControlItem64.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem64.TextVisible = False
        Me.LayoutControlItem65.Control = Me.TextEdit44
        Me.LayoutControlItem65.CustomizationFormText = "Expense"
        Me.LayoutControlItem65.Location = New System.Drawing.Point(0, 293)
        Me.LayoutControlItem65.Name = "ItemforexpensePrefix"
        Me.LayoutControlItem65.Size = New System.Drawing.Size(399, 26)
        Me.LayoutControlItem65.Text = "Expense"
        Me.LayoutControlItem65.TextSize = New System.Drawing.Size(108, 13)
        Me.LayoutControlItem66.Control = Me.TextEdit45
        Me.LayoutControlItem66.CustomizationFormText = "Expense"
        Me.LayoutControlItem66.Location = New System.Drawing.Point(0, 319)
        Me.LayoutControlItem66.Name = "ItemforexpensePrefix1"
        Me.LayoutControlItem66.Size = New System.Drawing.Size(399, 46)
        Me.LayoutControlItem66.Text = "Expense"
        Me.LayoutControlItem66.TextSize = New System.Drawing.Size(108, 13)
        Me.DrateNex_OfficeDataSet5.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.DrateNex_OfficeDataSet6.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.DrateNex_OfficeDataSet7.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet7.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Location = New System.Drawing.Point(339, 450)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(71, 27)
        Me.SimpleButton4.TabIndex = 0
        Me.SimpleButton4.Text = "Save"
        Me.DataLayoutControl4.Controls.Add(Me.CheckEdit7)
        Me.DataLayoutControl4.Controls.Add(Me.LabelControl4)
        Me.DataLayoutControl4.Controls.Add(Me.SeparatorControl4)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit49)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit50)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit51)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit52)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit53)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit54)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit55)
        Me.DataLayoutControl4.Controls.Add(Me.PictureEdit3)
        Me.DataLayoutControl4.Controls.Add(Me.MemoEdit3)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit56)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit57)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit58)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit59)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit60)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit61)
        Me.DataLayoutControl4.Controls.Add(Me.CheckEdit8)
        Me.DataLayoutControl4.Controls.Add(Me.SpinEdit4)
        Me.DataLayoutControl4.Controls.Add(Me.ComboBoxEdit3)
        Me.DataLayoutControl4.Controls.Add(Me.MemoExEdit4)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit62)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit63)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit64)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit65)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit66)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit67)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit68)
        Me.DataLayoutControl4.Controls.Add(Me.TextEdit69)
        Me.DataLayoutControl4.Location = New System.Drawing.Point(0, 0)
        Me.DataLayoutControl4.Name = "DataLayoutControl4"
        Me.DataLayoutControl4.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(1671, 116, 450, 400))
        Me.DataLayoutControl4.Root = Me.LayoutControlGroup20
        Me.DataLayoutControl4.Size = New System.Drawing.Size(419, 454)
        Me.DataLayoutControl4.TabIndex = 0
        Me.DataLayoutControl4.Text = "DataLayoutControl1"
        Me.CheckEdit7.Location = New System.Drawing.Point(24, 211)
        Me.CheckEdit7.Name = "CheckEdit7"
        Me.CheckEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CheckEdit7.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit7.Properties.Caption = "Customize identification"
        Me.CheckEdit7.Size = New System.Drawing.Size(165, 20)
        Me.CheckEdit7.StyleController = Me.DataLayoutControl4
        Me.CheckEdit7.TabIndex = 0
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseImage = True
        Me.LabelControl4.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl4.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(134, 19)
        Me.LabelControl4.StyleController = Me.DataLayoutControl4
        Me.LabelControl4.TabIndex = 31
        Me.LabelControl4.Text = "Company Profile"
        Me.SeparatorControl4.Location = New System.Drawing.Point(193, 211)
        Me.SeparatorControl4.Name = "SeparatorControl4"
        Me.SeparatorControl4.Padding = New System.Windows.Forms.Padding(3, 9, 9, 9)
        Me.SeparatorControl4.Size = New System.Drawing.Size(202, 20)
        Me.SeparatorControl4.TabIndex = 25
        Me.TextEdit49.EditValue = resources.GetObject("TextEdit49.EditValue")
        Me.TextEdit49.Location = New System.Drawing.Point(141, 81)
        Me.TextEdit49.Name = "TextEdit49"
        Me.TextEdit49.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit49.Properties.Appearance.Options.UseFont = True
        Me.TextEdit49.Properties.NullValuePrompt = "eg: Royal Studio"
        Me.TextEdit49.Properties.NullValuePromptShowForEmptyValue = True
        Me.TextEdit49.Size = New System.Drawing.Size(150, 22)
        Me.TextEdit49.StyleController = Me.DataLayoutControl4
        Me.TextEdit49.TabIndex = 0
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.DxValidationProvider4.SetValidationRule(Me.TextEdit49, ConditionValidationRule2)
        Me.TextEdit49.Visible = False
        Me.TextEdit50.EditValue = resources.GetObject("TextEdit50.EditValue")
        Me.TextEdit50.Location = New System.Drawing.Point(141, 133)
        Me.TextEdit50.Name = "TextEdit50"
        Me.TextEdit50.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit50.Properties.Appearance.Options.UseFont = True
        Me.TextEdit50.Size = New System.Drawing.Size(150, 22)
        Me.TextEdit50.StyleController = Me.DataLayoutControl4
        Me.TextEdit50.TabIndex = 2
    End Sub

End Class
