Partial Class NewCompany
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        CType(Me.LayoutControlItem88, DevExpress.XtraLayout.BaseLayoutItem).Name = "ItemForCompanyAddress"
        CType(Me.LayoutControlItem88, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(375, 223)
        Me.LayoutControlItem88.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        CType(Me.LayoutControlItem88, DevExpress.XtraLayout.BaseLayoutItem).Text = "Address"
        CType(Me.LayoutControlItem88, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(114, 16)
        CType(Me.LayoutControlItem89, DevExpress.XtraLayout.BaseLayoutItem).AppearanceItemCaption.Options.UseTextOptions = True
        CType(Me.LayoutControlItem89, DevExpress.XtraLayout.BaseLayoutItem).AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LayoutControlItem89.Control = Me.PictureEdit3
        CType(Me.LayoutControlItem89, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(271, 0)
        CType(Me.LayoutControlItem89, DevExpress.XtraLayout.BaseLayoutItem).Name = "ItemForLogo"
        CType(Me.LayoutControlItem89, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(7, 2, 2, 2)
        CType(Me.LayoutControlItem89, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(104, 104)
        CType(Me.LayoutControlItem89, DevExpress.XtraLayout.BaseLayoutItem).StartNewLine = True
        CType(Me.LayoutControlItem89, DevExpress.XtraLayout.BaseLayoutItem).Text = "Logo"
        CType(Me.LayoutControlItem89, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        CType(Me.LayoutControlItem89, DevExpress.XtraLayout.BaseLayoutItem).TextVisible = False
        CType(Me.LayoutControlItem90, DevExpress.XtraLayout.BaseLayoutItem).AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        CType(Me.LayoutControlItem90, DevExpress.XtraLayout.BaseLayoutItem).AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem90.Control = Me.TextEdit51
        CType(Me.LayoutControlItem90, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 104)
        CType(Me.LayoutControlItem90, DevExpress.XtraLayout.BaseLayoutItem).Name = "ItemForPan No"
        CType(Me.LayoutControlItem90, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(375, 26)
        CType(Me.LayoutControlItem90, DevExpress.XtraLayout.BaseLayoutItem).Text = "Pan No"
        CType(Me.LayoutControlItem90, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(114, 16)
        Me.LayoutControlGroup25.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem91, Me.LayoutControlItem92, Me.LayoutControlItem93, Me.LayoutControlItem94, Me.EmptySpaceItem7, Me.LayoutControlItem95, Me.EmptySpaceItem8})
        CType(Me.LayoutControlGroup25, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 0)
        CType(Me.LayoutControlGroup25, DevExpress.XtraLayout.BaseLayoutItem).Name = "LayoutControlGroup5"
        CType(Me.LayoutControlGroup25, DevExpress.XtraLayout.LayoutGroup).OptionsItemText.TextToControlDistance = 5
        CType(Me.LayoutControlGroup25, DevExpress.XtraLayout.LayoutGroup).Size = New System.Drawing.Size(375, 353)
        CType(Me.LayoutControlGroup25, DevExpress.XtraLayout.BaseLayoutItem).Text = "Email"
        CType(Me.LayoutControlItem91, DevExpress.XtraLayout.BaseLayoutItem).AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        CType(Me.LayoutControlItem91, DevExpress.XtraLayout.BaseLayoutItem).AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem91.Control = Me.TextEdit56
        CType(Me.LayoutControlItem91, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 0)
        CType(Me.LayoutControlItem91, DevExpress.XtraLayout.BaseLayoutItem).Name = "ItemForFrom"
        CType(Me.LayoutControlItem91, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(375, 26)
        CType(Me.LayoutControlItem91, DevExpress.XtraLayout.BaseLayoutItem).Text = "From"
        CType(Me.LayoutControlItem91, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(114, 16)
        CType(Me.LayoutControlItem92, DevExpress.XtraLayout.BaseLayoutItem).AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        CType(Me.LayoutControlItem92, DevExpress.XtraLayout.BaseLayoutItem).AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem92.Control = Me.TextEdit57
        CType(Me.LayoutControlItem92, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 26)
        CType(Me.LayoutControlItem92, DevExpress.XtraLayout.BaseLayoutItem).Name = "ItemForEmailPassword"
        CType(Me.LayoutControlItem92, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(375, 26)
        CType(Me.LayoutControlItem92, DevExpress.XtraLayout.BaseLayoutItem).Text = "Password"
        CType(Me.LayoutControlItem92, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(114, 16)
        CType(Me.LayoutControlItem93, DevExpress.XtraLayout.BaseLayoutItem).AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        CType(Me.LayoutControlItem93, DevExpress.XtraLayout.BaseLayoutItem).AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem93.Control = Me.TextEdit58
        CType(Me.LayoutControlItem93, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 52)
        CType(Me.LayoutControlItem93, DevExpress.XtraLayout.BaseLayoutItem).Name = "ItemForEmailDisplayName"
        CType(Me.LayoutControlItem93, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(375, 26)
        CType(Me.LayoutControlItem93, DevExpress.XtraLayout.BaseLayoutItem).Text = "Display Name"
        CType(Me.LayoutControlItem93, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(114, 16)
        CType(Me.LayoutControlItem94, DevExpress.XtraLayout.BaseLayoutItem).AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        CType(Me.LayoutControlItem94, DevExpress.XtraLayout.BaseLayoutItem).AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem94.Control = Me.TextEdit59
        CType(Me.LayoutControlItem94, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 78)
        CType(Me.LayoutControlItem94, DevExpress.XtraLayout.BaseLayoutItem).Name = "ItemForEmailHost"
        CType(Me.LayoutControlItem94, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(375, 26)
        CType(Me.LayoutControlItem94, DevExpress.XtraLayout.BaseLayoutItem).Text = "Host"
        CType(Me.LayoutControlItem94, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(114, 16)
        Me.EmptySpaceItem7.AllowHotTrack = False
        CType(Me.EmptySpaceItem7, DevExpress.XtraLayout.BaseLayoutItem).AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        CType(Me.EmptySpaceItem7, DevExpress.XtraLayout.BaseLayoutItem).AppearanceItemCaption.Options.UseFont = True
        CType(Me.EmptySpaceItem7, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 104)
        CType(Me.EmptySpaceItem7, DevExpress.XtraLayout.BaseLayoutItem).Name = "EmptySpaceItem1"
        CType(Me.EmptySpaceItem7, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(34, 249)
        CType(Me.EmptySpaceItem7, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        CType(Me.LayoutControlItem95, DevExpress.XtraLayout.BaseLayoutItem).AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        CType(Me.LayoutControlItem95, DevExpress.XtraLayout.BaseLayoutItem).AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem95.Control = Me.CheckEdit8
        CType(Me.LayoutControlItem95, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(34, 104)
        CType(Me.LayoutControlItem95, DevExpress.XtraLayout.BaseLayoutItem).Name = "ItemForSend Invoice Copy To Me"
        CType(Me.LayoutControlItem95, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 5, 2)
        CType(Me.LayoutControlItem95, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(157, 249)
        CType(Me.LayoutControlItem95, DevExpress.XtraLayout.BaseLayoutItem).Text = "Send Invoice Copy To Me"
        CType(Me.LayoutControlItem95, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        CType(Me.LayoutControlItem95, DevExpress.XtraLayout.BaseLayoutItem).TextVisible = False
        Me.EmptySpaceItem8.AllowHotTrack = False
        CType(Me.EmptySpaceItem8, DevExpress.XtraLayout.BaseLayoutItem).AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        CType(Me.EmptySpaceItem8, DevExpress.XtraLayout.BaseLayoutItem).AppearanceItemCaption.Options.UseFont = True
        CType(Me.EmptySpaceItem8, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(191, 104)
        CType(Me.EmptySpaceItem8, DevExpress.XtraLayout.BaseLayoutItem).Name = "EmptySpaceItem2"
        CType(Me.EmptySpaceItem8, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(184, 249)
        CType(Me.EmptySpaceItem8, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem96.Control = Me.LabelControl4
        CType(Me.LayoutControlItem96, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 0)
        CType(Me.LayoutControlItem96, DevExpress.XtraLayout.BaseLayoutItem).Name = "LayoutControlItem9"
        CType(Me.LayoutControlItem96, DevExpress.XtraLayout.BaseLayoutItem).Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        CType(Me.LayoutControlItem96, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(399, 31)
        CType(Me.LayoutControlItem96, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        CType(Me.LayoutControlItem96, DevExpress.XtraLayout.BaseLayoutItem).TextVisible = False
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 482)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(411, 35)
        Me.PanelControl1.TabIndex = 25
        '
        'DrateNex_OfficeDataSet8
        '
        Me.DrateNex_OfficeDataSet8.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet8.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DrateNex_OfficeDataSet9
        '
        Me.DrateNex_OfficeDataSet9.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet9.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DrateNex_OfficeDataSet10
        '
        Me.DrateNex_OfficeDataSet10.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet10.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DrateNex_OfficeDataSet11
        '
        Me.DrateNex_OfficeDataSet11.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DrateNex_OfficeDataSet12
        '
        Me.DrateNex_OfficeDataSet12.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet12.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DrateNex_OfficeDataSet13
        '
        Me.DrateNex_OfficeDataSet13.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet13.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NewCompany
        '
        Me.AcceptButton = Me.SimpleButton2
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(411, 517)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.BarDockControl3)
        Me.Controls.Add(Me.BarDockControl4)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.BarDockControl7)
        Me.Controls.Add(Me.BarDockControl8)
        Me.Controls.Add(Me.BarDockControl6)
        Me.Controls.Add(Me.BarDockControl5)
        Me.Controls.Add(Me.BarDockControl11)
        Me.Controls.Add(Me.BarDockControl12)
        Me.Controls.Add(Me.BarDockControl10)
        Me.Controls.Add(Me.BarDockControl9)
        Me.Controls.Add(Me.BarDockControl15)
        Me.Controls.Add(Me.BarDockControl16)
        Me.Controls.Add(Me.BarDockControl14)
        Me.Controls.Add(Me.BarDockControl13)
        Me.Controls.Add(Me.BarDockControl19)
        Me.Controls.Add(Me.BarDockControl20)
        Me.Controls.Add(Me.BarDockControl18)
        Me.Controls.Add(Me.BarDockControl17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.KeyPreview = True
        Me.Name = "NewCompany"
        Me.Text = " New Company"
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataLayoutControl1.ResumeLayout(False)
        CType(Me.CheckEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyNameTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhoneTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrefixTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotesTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExtraLineTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPictureEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyAddressTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailPasswordTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailDisplayNameTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailHostTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyStateComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit28.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit46.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit47.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGstPer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit48.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit70.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForExtraLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForPrefix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemforexpensePrefix1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemforexpensePrefix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemfornewReceiptLast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemfornewReceiptLast1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemforexpensePrefix2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemforexpensePrefix3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForNotes1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForNotes2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemfornewReceiptLast2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForCompanyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForCompanyState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForCompanyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForEmailPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForEmailDisplayName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForEmailHost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataLayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataLayoutControl2.ResumeLayout(False)
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit23.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit25.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit26.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit27.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataLayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataLayoutControl3.ResumeLayout(False)
        CType(Me.CheckEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit29.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit30.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit31.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit32.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit33.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit34.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit35.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit36.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit37.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit38.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit39.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit40.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit41.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit42.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit43.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit44.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit45.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataLayoutControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataLayoutControl4.ResumeLayout(False)
        CType(Me.CheckEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit49.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit50.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit51.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit52.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit53.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit54.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit55.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit56.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit57.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit58.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit59.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit60.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit61.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit62.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit63.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit64.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit65.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit66.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit67.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit68.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit69.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.DrateNex_OfficeDataSet8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
