Partial Class NewCompany
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewCompany))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.TabbedControlGroup1.Size = New System.Drawing.Size(392, 488)
        Me.TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup4, Me.LayoutControlGroup3, Me.LayoutControlGroup5})
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForNotes, Me.ItemForExtraLine, Me.LayoutControlItem7, Me.LayoutControlItem11, Me.LayoutControlGroup6, Me.ItemForNotes1, Me.ItemForNotes2, Me.LayoutControlItem4, Me.ItemfornewReceiptLast2, Me.LayoutControlItem79, Me.LayoutControlItem98, Me.LayoutControlItem97, Me.LayoutControlItem99, Me.LayoutControlItem100, Me.LayoutControlItem101})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(368, 438)
        Me.LayoutControlGroup3.Text = "Extra"
        '
        'ItemForNotes
        '
        Me.ItemForNotes.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ItemForNotes.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForNotes.Control = Me.NotesTextEdit
        Me.ItemForNotes.Location = New System.Drawing.Point(0, 0)
        Me.ItemForNotes.Name = "ItemForNotes"
        Me.ItemForNotes.Size = New System.Drawing.Size(368, 26)
        Me.ItemForNotes.Text = "Notes"
        Me.ItemForNotes.TextSize = New System.Drawing.Size(124, 16)
        '
        'ItemForExtraLine
        '
        Me.ItemForExtraLine.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ItemForExtraLine.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForExtraLine.Control = Me.ExtraLineTextEdit
        Me.ItemForExtraLine.Location = New System.Drawing.Point(0, 26)
        Me.ItemForExtraLine.Name = "ItemForExtraLine"
        Me.ItemForExtraLine.Size = New System.Drawing.Size(368, 26)
        Me.ItemForExtraLine.Text = "Extra Line"
        Me.ItemForExtraLine.TextSize = New System.Drawing.Size(124, 16)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.SeparatorControl1
        Me.LayoutControlItem7.CustomizationFormText = "Identification"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(169, 226)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(199, 24)
        Me.LayoutControlItem7.Text = "Invoice"
        Me.LayoutControlItem7.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.CheckEdit2
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 226)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(169, 24)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlGroup6
        '
        Me.LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.ItemForPrefix, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem10, Me.LayoutControlItem12, Me.ItemforexpensePrefix1, Me.ItemforexpensePrefix, Me.LayoutControlItem13, Me.ItemfornewReceiptLast, Me.ItemfornewReceiptLast1, Me.ItemforexpensePrefix2, Me.ItemforexpensePrefix3})
        Me.LayoutControlGroup6.Location = New System.Drawing.Point(0, 250)
        Me.LayoutControlGroup6.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup6.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup6.Size = New System.Drawing.Size(368, 188)
        Me.LayoutControlGroup6.TextVisible = False
        Me.LayoutControlGroup6.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.Control = Me.SpinEdit1
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "ItemForInvoice Length"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(181, 26)
        Me.LayoutControlItem3.Text = "Length"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(124, 16)
        '
        'ItemForPrefix
        '
        Me.ItemForPrefix.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ItemForPrefix.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForPrefix.Control = Me.PrefixTextEdit
        Me.ItemForPrefix.Location = New System.Drawing.Point(0, 26)
        Me.ItemForPrefix.Name = "ItemForPrefix"
        Me.ItemForPrefix.Size = New System.Drawing.Size(181, 26)
        Me.ItemForPrefix.Text = "Sale"
        Me.ItemForPrefix.TextSize = New System.Drawing.Size(124, 16)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem5.Control = Me.TextEdit5
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem5.Name = "ItemForExpense Prefix"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(181, 26)
        Me.LayoutControlItem5.Text = "Expense"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(124, 16)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem6.Control = Me.TextEdit6
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem6.Name = "ItemForReceipt Prefix"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(181, 26)
        Me.LayoutControlItem6.Text = "Receipt"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(124, 16)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.TextEdit3
        Me.LayoutControlItem10.Location = New System.Drawing.Point(181, 0)
        Me.LayoutControlItem10.Name = "ItemForNew Sale Last"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(181, 24)
        Me.LayoutControlItem10.Text = " Sale Sequence"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(124, 16)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.TextEdit4
        Me.LayoutControlItem12.Location = New System.Drawing.Point(181, 24)
        Me.LayoutControlItem12.Name = "ItemForNew Receipt Last"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(181, 24)
        Me.LayoutControlItem12.Text = "Receipt Sequence"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(124, 16)
        '
        'ItemforexpensePrefix1
        '
        Me.ItemforexpensePrefix1.Control = Me.TextEdit9
        Me.ItemforexpensePrefix1.CustomizationFormText = "Expense"
        Me.ItemforexpensePrefix1.Location = New System.Drawing.Point(0, 104)
        Me.ItemforexpensePrefix1.Name = "ItemforexpensePrefix1"
        Me.ItemforexpensePrefix1.Size = New System.Drawing.Size(181, 26)
        Me.ItemforexpensePrefix1.Text = "Delivery Challan"
        Me.ItemforexpensePrefix1.TextSize = New System.Drawing.Size(124, 16)
        '
        'ItemforexpensePrefix
        '
        Me.ItemforexpensePrefix.Control = Me.TextEdit8
        Me.ItemforexpensePrefix.CustomizationFormText = "Expense"
        Me.ItemforexpensePrefix.Location = New System.Drawing.Point(0, 130)
        Me.ItemforexpensePrefix.Name = "ItemforexpensePrefix"
        Me.ItemforexpensePrefix.Size = New System.Drawing.Size(181, 26)
        Me.ItemforexpensePrefix.Text = "Quotation"
        Me.ItemforexpensePrefix.TextSize = New System.Drawing.Size(124, 16)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.TextEdit7
        Me.LayoutControlItem13.Location = New System.Drawing.Point(181, 48)
        Me.LayoutControlItem13.Name = "ItemForNew Expense Last"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(181, 24)
        Me.LayoutControlItem13.Text = "Expense Sequence"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(124, 16)
        '
        'ItemfornewReceiptLast
        '
        Me.ItemfornewReceiptLast.Control = Me.TextEdit10
        Me.ItemfornewReceiptLast.CustomizationFormText = "Receipt Sequence"
        Me.ItemfornewReceiptLast.Location = New System.Drawing.Point(181, 96)
        Me.ItemfornewReceiptLast.Name = "ItemfornewReceiptLast"
        Me.ItemfornewReceiptLast.Size = New System.Drawing.Size(181, 24)
        Me.ItemfornewReceiptLast.Text = "Quotation Sequence"
        Me.ItemfornewReceiptLast.TextSize = New System.Drawing.Size(124, 16)
        '
        'ItemfornewReceiptLast1
        '
        Me.ItemfornewReceiptLast1.Control = Me.TextEdit28
        Me.ItemfornewReceiptLast1.CustomizationFormText = "Receipt Sequence"
        Me.ItemfornewReceiptLast1.Location = New System.Drawing.Point(181, 72)
        Me.ItemfornewReceiptLast1.Name = "ItemfornewReceiptLast1"
        Me.ItemfornewReceiptLast1.Size = New System.Drawing.Size(181, 24)
        Me.ItemfornewReceiptLast1.Text = "D Challan Sequence"
        Me.ItemfornewReceiptLast1.TextSize = New System.Drawing.Size(124, 16)
        '
        'ItemforexpensePrefix2
        '
        Me.ItemforexpensePrefix2.Control = Me.TextEdit48
        Me.ItemforexpensePrefix2.CustomizationFormText = "Credit Note Sequence"
        Me.ItemforexpensePrefix2.Location = New System.Drawing.Point(181, 120)
        Me.ItemforexpensePrefix2.Name = "ItemforexpensePrefix2"
        Me.ItemforexpensePrefix2.Size = New System.Drawing.Size(181, 62)
        Me.ItemforexpensePrefix2.Text = "Credit Note Sequence"
        Me.ItemforexpensePrefix2.TextSize = New System.Drawing.Size(124, 16)
        '
        'ItemforexpensePrefix3
        '
        Me.ItemforexpensePrefix3.Control = Me.TextEdit70
        Me.ItemforexpensePrefix3.CustomizationFormText = "Expense"
        Me.ItemforexpensePrefix3.Location = New System.Drawing.Point(0, 156)
        Me.ItemforexpensePrefix3.Name = "ItemforexpensePrefix3"
        Me.ItemforexpensePrefix3.Size = New System.Drawing.Size(181, 26)
        Me.ItemforexpensePrefix3.Text = "Credit Note"
        Me.ItemforexpensePrefix3.TextSize = New System.Drawing.Size(124, 16)
        '
        'ItemForNotes1
        '
        Me.ItemForNotes1.Control = Me.TextEdit46
        Me.ItemForNotes1.CustomizationFormText = "Notes"
        Me.ItemForNotes1.Location = New System.Drawing.Point(0, 78)
        Me.ItemForNotes1.Name = "ItemForNotes1"
        Me.ItemForNotes1.Size = New System.Drawing.Size(368, 26)
        Me.ItemForNotes1.Text = "Alert Moblie No"
        Me.ItemForNotes1.TextSize = New System.Drawing.Size(124, 16)
        '
        'ItemForNotes2
        '
        Me.ItemForNotes2.Control = Me.TextEdit47
        Me.ItemForNotes2.CustomizationFormText = "Notes"
        Me.ItemForNotes2.Location = New System.Drawing.Point(0, 104)
        Me.ItemForNotes2.Name = "ItemForNotes2"
        Me.ItemForNotes2.Size = New System.Drawing.Size(368, 26)
        Me.ItemForNotes2.Text = "Alter Email "
        Me.ItemForNotes2.TextSize = New System.Drawing.Size(124, 16)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItem4.Control = Me.MemoExEdit1
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem4.Name = "ItemForTearm&Condition"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(368, 26)
        Me.LayoutControlItem4.Text = "Tearm && Condition"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(124, 16)
        '
        'ItemfornewReceiptLast2
        '
        Me.ItemfornewReceiptLast2.Control = Me.txtGstPer
        Me.ItemfornewReceiptLast2.CustomizationFormText = "GST Per"
        Me.ItemfornewReceiptLast2.Location = New System.Drawing.Point(0, 130)
        Me.ItemfornewReceiptLast2.Name = "ItemfornewReceiptLast2"
        Me.ItemfornewReceiptLast2.Size = New System.Drawing.Size(368, 24)
        Me.ItemfornewReceiptLast2.Text = "GST PER(%)"
        Me.ItemfornewReceiptLast2.TextSize = New System.Drawing.Size(124, 16)
        '
        'LayoutControlItem79
        '
        Me.LayoutControlItem79.Control = Me.CheckEdit9
        Me.LayoutControlItem79.Location = New System.Drawing.Point(240, 202)
        Me.LayoutControlItem79.Name = "LayoutControlItem79"
        Me.LayoutControlItem79.Size = New System.Drawing.Size(128, 24)
        Me.LayoutControlItem79.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem79.TextVisible = False
        '
        'LayoutControlItem98
        '
        Me.LayoutControlItem98.Control = Me.CheckEdit11
        Me.LayoutControlItem98.CustomizationFormText = "LayoutControlItem79"
        Me.LayoutControlItem98.Location = New System.Drawing.Point(0, 202)
        Me.LayoutControlItem98.Name = "LayoutControlItem98"
        Me.LayoutControlItem98.Size = New System.Drawing.Size(240, 24)
        Me.LayoutControlItem98.Text = "LayoutControlItem79"
        Me.LayoutControlItem98.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem98.TextVisible = False
        '
        'LayoutControlItem97
        '
        Me.LayoutControlItem97.Control = Me.CheckEdit10
        Me.LayoutControlItem97.Location = New System.Drawing.Point(0, 154)
        Me.LayoutControlItem97.Name = "LayoutControlItem97"
        Me.LayoutControlItem97.Size = New System.Drawing.Size(184, 24)
        Me.LayoutControlItem97.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem97.TextVisible = False
        '
        'LayoutControlItem99
        '
        Me.LayoutControlItem99.Control = Me.CheckEdit12
        Me.LayoutControlItem99.CustomizationFormText = "LayoutControlItem97"
        Me.LayoutControlItem99.Location = New System.Drawing.Point(0, 178)
        Me.LayoutControlItem99.Name = "LayoutControlItem99"
        Me.LayoutControlItem99.Size = New System.Drawing.Size(184, 24)
        Me.LayoutControlItem99.Text = "LayoutControlItem97"
        Me.LayoutControlItem99.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem99.TextVisible = False
        '
        'LayoutControlItem100
        '
        Me.LayoutControlItem100.Control = Me.CheckEdit13
        Me.LayoutControlItem100.Location = New System.Drawing.Point(184, 178)
        Me.LayoutControlItem100.Name = "LayoutControlItem100"
        Me.LayoutControlItem100.Size = New System.Drawing.Size(184, 24)
        Me.LayoutControlItem100.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem100.TextVisible = False
        '
        'LayoutControlItem101
        '
        Me.LayoutControlItem101.Control = Me.CheckEdit14
        Me.LayoutControlItem101.CustomizationFormText = "LayoutControlItem97"
        Me.LayoutControlItem101.Location = New System.Drawing.Point(184, 154)
        Me.LayoutControlItem101.Name = "LayoutControlItem101"
        Me.LayoutControlItem101.Size = New System.Drawing.Size(184, 24)
        Me.LayoutControlItem101.Text = "LayoutControlItem97"
        Me.LayoutControlItem101.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem101.TextVisible = False
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForCompanyName, Me.ItemForPhone, Me.LayoutControlItem1, Me.ItemForCompanyState, Me.ItemForCompanyAddress, Me.ItemForLogo, Me.LayoutControlItem2})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(368, 438)
        Me.LayoutControlGroup4.Text = "Details"
        '
        'ItemForCompanyName
        '
        Me.ItemForCompanyName.AllowHtmlStringInCaption = True
        Me.ItemForCompanyName.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemForCompanyName.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForCompanyName.Control = Me.CompanyNameTextEdit
        Me.ItemForCompanyName.Location = New System.Drawing.Point(0, 0)
        Me.ItemForCompanyName.Name = "ItemForCompanyName"
        Me.ItemForCompanyName.Size = New System.Drawing.Size(266, 26)
        Me.ItemForCompanyName.Text = "Company  Name<color=red>*</color>"
        Me.ItemForCompanyName.TextSize = New System.Drawing.Size(124, 16)
        '
        'ItemForPhone
        '
        Me.ItemForPhone.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ItemForPhone.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForPhone.Control = Me.PhoneTextEdit
        Me.ItemForPhone.Location = New System.Drawing.Point(0, 26)
        Me.ItemForPhone.Name = "ItemForPhone"
        Me.ItemForPhone.Size = New System.Drawing.Size(266, 26)
        Me.ItemForPhone.Text = "Phone"
        Me.ItemForPhone.TextSize = New System.Drawing.Size(124, 16)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem1.Control = Me.TextEdit1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem1.Name = "ItemForCompany GST-Tin"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(266, 26)
        Me.LayoutControlItem1.Text = "GST-Tin No"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(124, 16)
        '
        'ItemForCompanyState
        '
        Me.ItemForCompanyState.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ItemForCompanyState.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForCompanyState.Control = Me.CompanyStateComboBoxEdit
        Me.ItemForCompanyState.Location = New System.Drawing.Point(0, 78)
        Me.ItemForCompanyState.Name = "ItemForCompanyState"
        Me.ItemForCompanyState.Size = New System.Drawing.Size(266, 26)
        Me.ItemForCompanyState.Text = "State"
        Me.ItemForCompanyState.TextSize = New System.Drawing.Size(124, 16)
        '
        'ItemForCompanyAddress
        '
        Me.ItemForCompanyAddress.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ItemForCompanyAddress.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForCompanyAddress.AppearanceItemCaption.Options.UseTextOptions = True
        Me.ItemForCompanyAddress.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.ItemForCompanyAddress.Control = Me.CompanyAddressTextEdit
        Me.ItemForCompanyAddress.Location = New System.Drawing.Point(0, 130)
        Me.ItemForCompanyAddress.MinSize = New System.Drawing.Size(105, 20)
        Me.ItemForCompanyAddress.Name = "ItemForCompanyAddress"
        Me.ItemForCompanyAddress.Size = New System.Drawing.Size(368, 308)
        Me.ItemForCompanyAddress.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.ItemForCompanyAddress.Text = "Address"
        Me.ItemForCompanyAddress.TextSize = New System.Drawing.Size(124, 16)
        '
        'ItemForLogo
        '
        Me.ItemForLogo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.ItemForLogo.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.ItemForLogo.Control = Me.LogoPictureEdit
        Me.ItemForLogo.Location = New System.Drawing.Point(266, 0)
        Me.ItemForLogo.Name = "ItemForLogo"
        Me.ItemForLogo.Padding = New DevExpress.XtraLayout.Utils.Padding(7, 2, 2, 2)
        Me.ItemForLogo.Size = New System.Drawing.Size(102, 104)
        Me.ItemForLogo.StartNewLine = True
        Me.ItemForLogo.Text = "Logo"
        Me.ItemForLogo.TextSize = New System.Drawing.Size(0, 0)
        Me.ItemForLogo.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem2.Control = Me.TextEdit2
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 104)
        Me.LayoutControlItem2.Name = "ItemForPan No"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(368, 26)
        Me.LayoutControlItem2.Text = "Pan No"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(124, 16)
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForFrom, Me.ItemForEmailPassword, Me.ItemForEmailDisplayName, Me.ItemForEmailHost, Me.EmptySpaceItem1, Me.LayoutControlItem8, Me.EmptySpaceItem2})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(368, 438)
        Me.LayoutControlGroup5.Text = "Email"
        '
        'ItemForFrom
        '
        Me.ItemForFrom.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ItemForFrom.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForFrom.Control = Me.FromTextEdit
        Me.ItemForFrom.Location = New System.Drawing.Point(0, 0)
        Me.ItemForFrom.Name = "ItemForFrom"
        Me.ItemForFrom.Size = New System.Drawing.Size(368, 26)
        Me.ItemForFrom.Text = "From"
        Me.ItemForFrom.TextSize = New System.Drawing.Size(124, 16)
        '
        'ItemForEmailPassword
        '
        Me.ItemForEmailPassword.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ItemForEmailPassword.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForEmailPassword.Control = Me.EmailPasswordTextEdit
        Me.ItemForEmailPassword.Location = New System.Drawing.Point(0, 26)
        Me.ItemForEmailPassword.Name = "ItemForEmailPassword"
        Me.ItemForEmailPassword.Size = New System.Drawing.Size(368, 26)
        Me.ItemForEmailPassword.Text = "Password"
        Me.ItemForEmailPassword.TextSize = New System.Drawing.Size(124, 16)
        '
        'ItemForEmailDisplayName
        '
        Me.ItemForEmailDisplayName.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ItemForEmailDisplayName.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForEmailDisplayName.Control = Me.EmailDisplayNameTextEdit
        Me.ItemForEmailDisplayName.Location = New System.Drawing.Point(0, 52)
        Me.ItemForEmailDisplayName.Name = "ItemForEmailDisplayName"
        Me.ItemForEmailDisplayName.Size = New System.Drawing.Size(368, 26)
        Me.ItemForEmailDisplayName.Text = "Display Name"
        Me.ItemForEmailDisplayName.TextSize = New System.Drawing.Size(124, 16)
        '
        'ItemForEmailHost
        '
        Me.ItemForEmailHost.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ItemForEmailHost.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForEmailHost.Control = Me.EmailHostTextEdit
        Me.ItemForEmailHost.Location = New System.Drawing.Point(0, 78)
        Me.ItemForEmailHost.Name = "ItemForEmailHost"
        Me.ItemForEmailHost.Size = New System.Drawing.Size(368, 26)
        Me.ItemForEmailHost.Text = "Host"
        Me.ItemForEmailHost.TextSize = New System.Drawing.Size(124, 16)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.EmptySpaceItem1.AppearanceItemCaption.Options.UseFont = True
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 104)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(33, 334)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem8.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem8.Control = Me.CheckEdit1
        Me.LayoutControlItem8.Location = New System.Drawing.Point(33, 104)
        Me.LayoutControlItem8.Name = "ItemForSend Invoice Copy To Me"
        Me.LayoutControlItem8.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 2)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(158, 334)
        Me.LayoutControlItem8.Text = "Send Invoice Copy To Me"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.EmptySpaceItem2.AppearanceItemCaption.Options.UseFont = True
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(191, 104)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(177, 334)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.LabelControl2
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LayoutControlItem9.Size = New System.Drawing.Size(392, 48)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Image = My.Resources.Resources.save__1_
        Me.SimpleButton2.Location = New System.Drawing.Point(321, 4)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(71, 27)
        Me.SimpleButton2.TabIndex = 0
        Me.SimpleButton2.Text = "Save"
        '
        'StateBindingSource
        '
        Me.StateBindingSource.DataMember = "State"
        Me.StateBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'StateTableAdapter
        '
        Me.StateTableAdapter.ClearBeforeFill = True
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'DrateNex_OfficeDataSet1
        '
        Me.DrateNex_OfficeDataSet1.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DrateNex_OfficeDataSet2
        '
        Me.DrateNex_OfficeDataSet2.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DrateNex_OfficeDataSet3
        '
        Me.DrateNex_OfficeDataSet3.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(336, 381)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(71, 27)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Save"
        '
        'DataLayoutControl2
        '
        Me.DataLayoutControl2.Controls.Add(Me.CheckEdit3)
        Me.DataLayoutControl2.Controls.Add(Me.LabelControl1)
        Me.DataLayoutControl2.Controls.Add(Me.SeparatorControl2)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit11)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit12)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit13)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit14)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit15)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit16)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit17)
        Me.DataLayoutControl2.Controls.Add(Me.PictureEdit1)
        Me.DataLayoutControl2.Controls.Add(Me.MemoEdit1)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit18)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit19)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit20)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit21)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit22)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit23)
        Me.DataLayoutControl2.Controls.Add(Me.CheckEdit4)
        Me.DataLayoutControl2.Controls.Add(Me.SpinEdit2)
        Me.DataLayoutControl2.Controls.Add(Me.ComboBoxEdit1)
        Me.DataLayoutControl2.Controls.Add(Me.MemoExEdit2)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit24)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit25)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit26)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit27)
        Me.DataLayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.DataLayoutControl2.Name = "DataLayoutControl2"
        Me.DataLayoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(1671, 116, 450, 400))
        Me.DataLayoutControl2.Root = Me.LayoutControlGroup8
        Me.DataLayoutControl2.Size = New System.Drawing.Size(419, 385)
        Me.DataLayoutControl2.TabIndex = 0
        Me.DataLayoutControl2.Text = "DataLayoutControl1"
        '
        'CheckEdit3
        '
        Me.CheckEdit3.Location = New System.Drawing.Point(24, 159)
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CheckEdit3.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit3.Properties.Caption = "Customize identification"
        Me.CheckEdit3.Size = New System.Drawing.Size(208, 20)
        Me.CheckEdit3.StyleController = Me.DataLayoutControl2
        Me.CheckEdit3.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseImage = True
        Me.LabelControl1.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(134, 19)
        Me.LabelControl1.StyleController = Me.DataLayoutControl2
        Me.LabelControl1.TabIndex = 31
        Me.LabelControl1.Text = "Company Profile"
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Location = New System.Drawing.Point(236, 159)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Padding = New System.Windows.Forms.Padding(3, 9, 9, 9)
        Me.SeparatorControl2.Size = New System.Drawing.Size(159, 20)
        Me.SeparatorControl2.TabIndex = 25
        '
        'TextEdit11
        '
        Me.TextEdit11.Location = New System.Drawing.Point(135, 81)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit11.Properties.Appearance.Options.UseFont = True
        Me.TextEdit11.Properties.NullValuePrompt = "eg: Royal Studio"
        Me.TextEdit11.Properties.NullValuePromptShowForEmptyValue = True
        Me.TextEdit11.Size = New System.Drawing.Size(146, 22)
        Me.TextEdit11.StyleController = Me.DataLayoutControl2
        Me.TextEdit11.TabIndex = 0
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.TextEdit11, ConditionValidationRule1)
        Me.TextEdit11.Visible = False
        '
        'TextEdit12
        '
        Me.TextEdit12.Location = New System.Drawing.Point(135, 133)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit12.Properties.Appearance.Options.UseFont = True
        Me.TextEdit12.Size = New System.Drawing.Size(146, 22)
        Me.TextEdit12.StyleController = Me.DataLayoutControl2
        Me.TextEdit12.TabIndex = 2
        Me.TextEdit12.Visible = False
        '
        'TextEdit13
        '
        Me.TextEdit13.Location = New System.Drawing.Point(135, 185)
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit13.Properties.Appearance.Options.UseFont = True
        Me.TextEdit13.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit13.StyleController = Me.DataLayoutControl2
        Me.TextEdit13.TabIndex = 4
        Me.TextEdit13.Visible = False
        '
        'TextEdit14
        '
        Me.TextEdit14.Location = New System.Drawing.Point(135, 107)
        Me.TextEdit14.Name = "TextEdit14"
        Me.TextEdit14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit14.Properties.Appearance.Options.UseFont = True
        Me.TextEdit14.Properties.ContextImage = CType(resources.GetObject("TextEdit14.Properties.ContextImage"), System.Drawing.Image)
        Me.TextEdit14.Size = New System.Drawing.Size(146, 22)
        Me.TextEdit14.StyleController = Me.DataLayoutControl2
        Me.TextEdit14.TabIndex = 1
        Me.TextEdit14.Visible = False
        '
        'TextEdit15
        '
        Me.TextEdit15.Location = New System.Drawing.Point(138, 212)
        Me.TextEdit15.Name = "TextEdit15"
        Me.TextEdit15.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit15.Properties.Appearance.Options.UseFont = True
        Me.TextEdit15.Size = New System.Drawing.Size(64, 22)
        Me.TextEdit15.StyleController = Me.DataLayoutControl2
        Me.TextEdit15.TabIndex = 2
        Me.TextEdit15.Visible = False
        '
        'TextEdit16
        '
        Me.TextEdit16.Location = New System.Drawing.Point(135, 81)
        Me.TextEdit16.Name = "TextEdit16"
        Me.TextEdit16.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit16.Properties.Appearance.Options.UseFont = True
        Me.TextEdit16.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit16.StyleController = Me.DataLayoutControl2
        Me.TextEdit16.TabIndex = 7
        '
        'TextEdit17
        '
        Me.TextEdit17.Location = New System.Drawing.Point(135, 107)
        Me.TextEdit17.Name = "TextEdit17"
        Me.TextEdit17.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit17.Properties.Appearance.Options.UseFont = True
        Me.TextEdit17.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit17.StyleController = Me.DataLayoutControl2
        Me.TextEdit17.TabIndex = 8
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Location = New System.Drawing.Point(290, 81)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.PictureEdit1.Properties.Appearance.Options.UseFont = True
        Me.PictureEdit1.Properties.NullText = "Logo"
        Me.PictureEdit1.Properties.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.ByteArray
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit1.Size = New System.Drawing.Size(105, 100)
        Me.PictureEdit1.StyleController = Me.DataLayoutControl2
        Me.PictureEdit1.TabIndex = 6
        Me.PictureEdit1.Visible = False
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Location = New System.Drawing.Point(135, 211)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.MemoEdit1.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit1.Size = New System.Drawing.Size(260, 78)
        Me.MemoEdit1.StyleController = Me.DataLayoutControl2
        Me.MemoEdit1.TabIndex = 5
        Me.MemoEdit1.Visible = False
        '
        'TextEdit18
        '
        Me.TextEdit18.Location = New System.Drawing.Point(135, 81)
        Me.TextEdit18.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit18.Name = "TextEdit18"
        Me.TextEdit18.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit18.Properties.Appearance.Options.UseFont = True
        Me.TextEdit18.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit18.StyleController = Me.DataLayoutControl2
        Me.TextEdit18.TabIndex = 0
        Me.TextEdit18.Visible = False
        '
        'TextEdit19
        '
        Me.TextEdit19.Location = New System.Drawing.Point(135, 107)
        Me.TextEdit19.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit19.Name = "TextEdit19"
        Me.TextEdit19.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit19.Properties.Appearance.Options.UseFont = True
        Me.TextEdit19.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.TextEdit19.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit19.StyleController = Me.DataLayoutControl2
        Me.TextEdit19.TabIndex = 1
        Me.TextEdit19.Visible = False
        '
        'TextEdit20
        '
        Me.TextEdit20.Location = New System.Drawing.Point(135, 133)
        Me.TextEdit20.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit20.Name = "TextEdit20"
        Me.TextEdit20.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TextEdit20.Properties.Appearance.Options.UseFont = True
        Me.TextEdit20.Size = New System.Drawing.Size(260, 22)
        Me.TextEdit20.StyleController = Me.DataLayoutControl2
        Me.TextEdit20.TabIndex = 2
        Me.TextEdit20.Visible = False
        '
        'TextEdit21
        '
        Me.TextEdit21.Location = New System.Drawing.Point(135, 159)
        Me.TextEdit21.Margin = New System.Windows.Forms.Padding(2)
        Me.TextEdit21.Name = "TextEdit21"
        Me.TextEdit21.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
    End Sub

End Class
