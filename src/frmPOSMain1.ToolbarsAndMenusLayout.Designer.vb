Partial Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    Friend WithEvents SuppleirBindingSource As New System.Windows.Forms.BindingSource
    Friend WithEvents colName4 As New DevExpress.XtraGrid.Columns.GridColumn

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim StubGlyphOptions4 As DevExpress.Utils.Drawing.StubGlyphOptions = New DevExpress.Utils.Drawing.StubGlyphOptions()
        '
        'PanelControl13
        '
        Me.PanelControl13.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PanelControl13.Appearance.Options.UseBackColor = True
        Me.PanelControl13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl13.Controls.Add(Me.CheckEdit1)
        Me.PanelControl13.Controls.Add(Me.DropDownButton3)
        Me.PanelControl13.Controls.Add(Me.LookUpEdit2)
        Me.PanelControl13.Controls.Add(Me.DropDownButton4)
        Me.PanelControl13.Controls.Add(Me.btnShortCut)
        Me.PanelControl13.Controls.Add(Me.LabelControl19)
        Me.PanelControl13.Controls.Add(Me.lblCounter)
        Me.PanelControl13.Controls.Add(Me.btnClear)
        Me.PanelControl13.Controls.Add(Me.SimpleButton14)
        Me.PanelControl13.Controls.Add(Me.CmbLayout)
        Me.PanelControl13.Controls.Add(Me.SimpleButton13)
        Me.PanelControl13.Controls.Add(Me.CmbOrder)
        Me.PanelControl13.Controls.Add(Me.LabelControl18)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl13.Location = New System.Drawing.Point(2, 506)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(608, 93)
        Me.PanelControl13.TabIndex = 3
        '
        'btnShortCut
        '
        Me.btnShortCut.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btnShortCut.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.btnShortCut.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShortCut.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.btnShortCut.Appearance.Options.UseBackColor = True
        Me.btnShortCut.Appearance.Options.UseBorderColor = True
        Me.btnShortCut.Appearance.Options.UseFont = True
        Me.btnShortCut.Appearance.Options.UseForeColor = True
        Me.btnShortCut.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnShortCut.Location = New System.Drawing.Point(228, 64)
        Me.btnShortCut.Name = "btnShortCut"
        Me.btnShortCut.Size = New System.Drawing.Size(73, 27)
        Me.btnShortCut.TabIndex = 17
        Me.btnShortCut.Text = "Shortcut"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(379, 40)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(44, 17)
        Me.LabelControl19.TabIndex = 16
        Me.LabelControl19.Text = "LayOut"
        '
        'btnClear
        '
        Me.btnClear.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btnClear.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.btnClear.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.btnClear.Appearance.Options.UseBackColor = True
        Me.btnClear.Appearance.Options.UseBorderColor = True
        Me.btnClear.Appearance.Options.UseFont = True
        Me.btnClear.Appearance.Options.UseForeColor = True
        Me.btnClear.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnClear.Location = New System.Drawing.Point(3, 64)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(73, 27)
        Me.btnClear.TabIndex = 9
        Me.btnClear.Text = "Clear Grid"
        '
        'SimpleButton14
        '
        Me.SimpleButton14.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton14.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton14.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton14.Appearance.Options.UseBackColor = True
        Me.SimpleButton14.Appearance.Options.UseBorderColor = True
        Me.SimpleButton14.Appearance.Options.UseFont = True
        Me.SimpleButton14.Appearance.Options.UseForeColor = True
        Me.SimpleButton14.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton14.Location = New System.Drawing.Point(78, 64)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(73, 27)
        Me.SimpleButton14.TabIndex = 11
        Me.SimpleButton14.Text = "KeyBoard"
        '
        'CmbLayout
        '
        Me.CmbLayout.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbLayout.EditValue = "LayOut1"
        Me.CmbLayout.Location = New System.Drawing.Point(439, 37)
        Me.CmbLayout.Name = "CmbLayout"
        Me.CmbLayout.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbLayout.Properties.Appearance.Options.UseFont = True
        Me.CmbLayout.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbLayout.Properties.AppearanceDisabled.Options.UseFont = True
        Me.CmbLayout.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbLayout.Properties.AppearanceDropDown.Options.UseFont = True
        Me.CmbLayout.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbLayout.Properties.AppearanceFocused.Options.UseFont = True
        Me.CmbLayout.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbLayout.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.CmbLayout.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CmbLayout.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbLayout.Properties.Items.AddRange(New Object() {"LayOut1", "LayOut2", "LayOut3", "LayOut4"})
        Me.CmbLayout.Size = New System.Drawing.Size(162, 22)
        Me.CmbLayout.TabIndex = 15
        '
        'SimpleButton13
        '
        Me.SimpleButton13.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton13.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton13.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton13.Appearance.Options.UseBackColor = True
        Me.SimpleButton13.Appearance.Options.UseBorderColor = True
        Me.SimpleButton13.Appearance.Options.UseFont = True
        Me.SimpleButton13.Appearance.Options.UseForeColor = True
        Me.SimpleButton13.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton13.Location = New System.Drawing.Point(153, 64)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(73, 27)
        Me.SimpleButton13.TabIndex = 10
        Me.SimpleButton13.Text = "Calculator"
        '
        'CmbOrder
        '
        Me.CmbOrder.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbOrder.EditValue = "None"
        Me.CmbOrder.Location = New System.Drawing.Point(439, 8)
        Me.CmbOrder.Name = "CmbOrder"
        Me.CmbOrder.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbOrder.Properties.Appearance.Options.UseFont = True
        Me.CmbOrder.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbOrder.Properties.AppearanceDisabled.Options.UseFont = True
        Me.CmbOrder.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbOrder.Properties.AppearanceDropDown.Options.UseFont = True
        Me.CmbOrder.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbOrder.Properties.AppearanceFocused.Options.UseFont = True
        Me.CmbOrder.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbOrder.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.CmbOrder.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CmbOrder.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbOrder.Properties.Items.AddRange(New Object() {"None", "Ascending", "Descending"})
        Me.CmbOrder.Size = New System.Drawing.Size(162, 22)
        Me.CmbOrder.TabIndex = 13
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(379, 11)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(54, 17)
        Me.LabelControl18.TabIndex = 14
        Me.LabelControl18.Text = "Order By"
        '
        'DropDownButton4
        '
        Me.DropDownButton4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DropDownButton4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton4.Appearance.Options.UseBackColor = True
        Me.DropDownButton4.Appearance.Options.UseBorderColor = True
        Me.DropDownButton4.Appearance.Options.UseFont = True
        Me.DropDownButton4.Appearance.Options.UseForeColor = True
        Me.DropDownButton4.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DropDownButton4.AppearanceDisabled.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton4.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton4.AppearanceDisabled.Options.UseBackColor = True
        Me.DropDownButton4.AppearanceDisabled.Options.UseBorderColor = True
        Me.DropDownButton4.AppearanceDisabled.Options.UseFont = True
        Me.DropDownButton4.AppearanceDropDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DropDownButton4.AppearanceDropDown.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton4.AppearanceDropDown.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton4.AppearanceDropDown.Options.UseBackColor = True
        Me.DropDownButton4.AppearanceDropDown.Options.UseBorderColor = True
        Me.DropDownButton4.AppearanceDropDown.Options.UseFont = True
        Me.DropDownButton4.AppearanceDropDownDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DropDownButton4.AppearanceDropDownDisabled.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton4.AppearanceDropDownDisabled.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton4.AppearanceDropDownDisabled.Options.UseBackColor = True
        Me.DropDownButton4.AppearanceDropDownDisabled.Options.UseBorderColor = True
        Me.DropDownButton4.AppearanceDropDownDisabled.Options.UseFont = True
        Me.DropDownButton4.AppearanceDropDownHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DropDownButton4.AppearanceDropDownHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton4.AppearanceDropDownHovered.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton4.AppearanceDropDownHovered.Options.UseBackColor = True
        Me.DropDownButton4.AppearanceDropDownHovered.Options.UseBorderColor = True
        Me.DropDownButton4.AppearanceDropDownHovered.Options.UseFont = True
        Me.DropDownButton4.AppearanceDropDownPressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DropDownButton4.AppearanceDropDownPressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton4.AppearanceDropDownPressed.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton4.AppearanceDropDownPressed.Options.UseBackColor = True
        Me.DropDownButton4.AppearanceDropDownPressed.Options.UseBorderColor = True
        Me.DropDownButton4.AppearanceDropDownPressed.Options.UseFont = True
        Me.DropDownButton4.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DropDownButton4.AppearanceHovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton4.AppearanceHovered.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton4.AppearanceHovered.Options.UseBackColor = True
        Me.DropDownButton4.AppearanceHovered.Options.UseBorderColor = True
        Me.DropDownButton4.AppearanceHovered.Options.UseFont = True
        Me.DropDownButton4.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DropDownButton4.AppearancePressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton4.AppearancePressed.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton4.AppearancePressed.Options.UseBackColor = True
        Me.DropDownButton4.AppearancePressed.Options.UseBorderColor = True
        Me.DropDownButton4.AppearancePressed.Options.UseFont = True
        Me.DropDownButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.DropDownButton4.DropDownControl = Me.PopupMenu3
        Me.DropDownButton4.Location = New System.Drawing.Point(3, 33)
        Me.DropDownButton4.MenuManager = Me.BarManager1
        Me.DropDownButton4.Name = "DropDownButton4"
        Me.DropDownButton4.Size = New System.Drawing.Size(114, 27)
        Me.DropDownButton4.TabIndex = 21
        Me.DropDownButton4.Text = "Cash Balance"
        '
        'PopupMenu3
        '
        Me.PopupMenu3.Manager = Me.BarManager1
        Me.PopupMenu3.Name = "PopupMenu3"
        '
        'btnTodaySales
        '
        Me.btnTodaySales.Caption = "Today Sales Rs."
        Me.btnTodaySales.Id = 10
        Me.btnTodaySales.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnTodaySales.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnTodaySales.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnTodaySales.ItemAppearance.Hovered.Options.UseFont = True
        Me.btnTodaySales.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTodaySales.ItemAppearance.Normal.Options.UseFont = True
        Me.btnTodaySales.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnTodaySales.ItemAppearance.Pressed.Options.UseFont = True
        Me.btnTodaySales.Name = "btnTodaySales"
        '
        'btnCashCounter
        '
        Me.btnCashCounter.Caption = "Cash Counter Rs."
        Me.btnCashCounter.Id = 11
        Me.btnCashCounter.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCashCounter.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnCashCounter.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCashCounter.ItemAppearance.Hovered.Options.UseFont = True
        Me.btnCashCounter.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCashCounter.ItemAppearance.Normal.Options.UseFont = True
        Me.btnCashCounter.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCashCounter.ItemAppearance.Pressed.Options.UseFont = True
        Me.btnCashCounter.Name = "btnCashCounter"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Parked Invoice"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Report"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Staff Manage"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Receipt"
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'btnCurrentSms
        '
        Me.btnCurrentSms.Caption = "Currnet Blanace SMS"
        Me.btnCurrentSms.Id = 4
        Me.btnCurrentSms.Name = "btnCurrentSms"
        '
        'btnClosingSms
        '
        Me.btnClosingSms.Caption = "Colsing Balance SMS"
        Me.btnClosingSms.Id = 5
        Me.btnClosingSms.Name = "btnClosingSms"
        '
        'btnCurrentEmail
        '
        Me.btnCurrentEmail.Caption = "Currnet Blanace E-Mail"
        Me.btnCurrentEmail.Id = 7
        Me.btnCurrentEmail.Name = "btnCurrentEmail"
        '
        'btnClosingEmail
        '
        Me.btnClosingEmail.Caption = "Colsing Balance E-Mail"
        Me.btnClosingEmail.Id = 8
        Me.btnClosingEmail.Name = "btnClosingEmail"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Daily Cash Counter Report"
        Me.BarButtonItem5.Id = 9
        Me.BarButtonItem5.Name = "BarButtonItem5"
        Me.BarButtonItem5.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'PopupMenu2
        '
        Me.PopupMenu2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnCurrentSms), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClosingSms), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCurrentEmail), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClosingEmail)})
        Me.PopupMenu2.Manager = Me.BarManager1
        Me.PopupMenu2.Name = "PopupMenu2"
        '
        'SaleInvoiceBindingSource
        '
        Me.SaleInvoiceBindingSource.DataMember = "Sale Invoice"
        Me.SaleInvoiceBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'BusinessBindingSource
        '
        Me.BusinessBindingSource.DataMember = "Business"
        Me.BusinessBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'VariantTypeBindingSource
        '
        Me.VariantTypeBindingSource.DataMember = "Variant Type"
        Me.VariantTypeBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'ParkBindingSource1
        '
        Me.ParkBindingSource1.DataMember = "Park"
        Me.ParkBindingSource1.DataSource = Me.DrateNex_OfficeDataSet
        '
        'Park_ListBindingSource1
        '
        Me.Park_ListBindingSource1.DataMember = "Park_List"
        Me.Park_ListBindingSource1.DataSource = Me.DrateNex_OfficeDataSet
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "JalteNix.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        '
        'Sale_Invoice_Item_ListTableAdapter
        '
        Me.Sale_Invoice_Item_ListTableAdapter.ClearBeforeFill = True
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'ItemTableAdapter
        '
        Me.ItemTableAdapter.ClearBeforeFill = True
        '
        'BusinessTableAdapter
        '
        Me.BusinessTableAdapter.ClearBeforeFill = True
        '
        'Sale_InvoiceTableAdapter
        '
        Me.Sale_InvoiceTableAdapter.ClearBeforeFill = True
        '
        'BrandTableAdapter
        '
        Me.BrandTableAdapter.ClearBeforeFill = True
        '
        'Product_TypeTableAdapter
        '
        Me.Product_TypeTableAdapter.ClearBeforeFill = True
        '
        'TagTableAdapter
        '
        Me.TagTableAdapter.ClearBeforeFill = True
        '
        'Variant_TypeTableAdapter
        '
        Me.Variant_TypeTableAdapter.ClearBeforeFill = True
        '
        'BehaviorManager1
        '
        StubGlyphOptions4.Type = DevExpress.Utils.Drawing.GlyphBackgroundType.Small
        Me.BehaviorManager1.SetBehaviors(Me.colItem, New DevExpress.Utils.Behaviors.Behavior() {DevExpress.Utils.Behaviors.Common.StubGlyphBehavior.Create(GetType(DevExpress.XtraGrid.Views.Grid.BehaviorSource.StubGlyphBehaviorSourceForGridColumn), StubGlyphOptions4, New System.Drawing.Size(32, 32))})
        '
        'colItem
        '
        Me.colItem.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colItem.AppearanceCell.Options.UseFont = True
        Me.colItem.AppearanceHeader.BackColor = System.Drawing.Color.OrangeRed
        Me.colItem.AppearanceHeader.BorderColor = System.Drawing.Color.OrangeRed
        Me.colItem.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.colItem.AppearanceHeader.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colItem.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.colItem.AppearanceHeader.Options.UseBackColor = True
        Me.colItem.AppearanceHeader.Options.UseBorderColor = True
        Me.colItem.AppearanceHeader.Options.UseFont = True
        Me.colItem.AppearanceHeader.Options.UseForeColor = True
        Me.colItem.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colItem.FieldName = "Item"
        Me.colItem.Name = "colItem"
        Me.colItem.OptionsColumn.AllowEdit = False
        Me.colItem.OptionsColumn.ReadOnly = True
        Me.colItem.Visible = True
        Me.colItem.VisibleIndex = 0
        Me.colItem.Width = 116
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.ItemBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "Item Name"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.NullText = "No item available.."
        Me.RepositoryItemLookUpEdit3.ValueMember = "id"
        '
        'ParkTableAdapter
        '
        Me.ParkTableAdapter.ClearBeforeFill = True
        '
        'Park_ListTableAdapter
        '
        Me.Park_ListTableAdapter.ClearBeforeFill = True
        '
        'Item_GroupTableAdapter
        '
        Me.Item_GroupTableAdapter.ClearBeforeFill = True
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.ControlContainer1)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("79c99a21-cb01-4d82-9d77-e15906c00f8e")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(304, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(304, 726)
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Location = New System.Drawing.Point(5, 38)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(295, 684)
        Me.ControlContainer1.TabIndex = 0
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton9.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton9.Appearance.Options.UseBackColor = True
        Me.SimpleButton9.Appearance.Options.UseBorderColor = True
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.Appearance.Options.UseForeColor = True
        Me.SimpleButton9.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton9.Location = New System.Drawing.Point(7, 8)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(56, 27)
        Me.SimpleButton9.TabIndex = 1
        Me.SimpleButton9.Text = "New"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton7.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton7.Appearance.Options.UseBackColor = True
        Me.SimpleButton7.Appearance.Options.UseBorderColor = True
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Appearance.Options.UseForeColor = True
        Me.SimpleButton7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton7.Image = Global.JalteNix.My.Resources.Resources.CloseBtn__2_
        Me.SimpleButton7.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.SimpleButton7.Location = New System.Drawing.Point(173, 3)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(37, 27)
        Me.SimpleButton7.TabIndex = 2
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton10.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton10.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton10.Appearance.Options.UseBackColor = True
        Me.SimpleButton10.Appearance.Options.UseBorderColor = True
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.Appearance.Options.UseForeColor = True
        Me.SimpleButton10.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton10.Image = Global.JalteNix.My.Resources.Resources.horizontal_line
        Me.SimpleButton10.Location = New System.Drawing.Point(136, 3)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(31, 27)
        Me.SimpleButton10.TabIndex = 3
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton11.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton11.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton11.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton11.Appearance.Options.UseBackColor = True
        Me.SimpleButton11.Appearance.Options.UseBorderColor = True
        Me.SimpleButton11.Appearance.Options.UseFont = True
        Me.SimpleButton11.Appearance.Options.UseForeColor = True
        Me.SimpleButton11.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton11.Location = New System.Drawing.Point(378, 6)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(130, 27)
        Me.SimpleButton11.TabIndex = 4
        Me.SimpleButton11.Text = "Go to Management"
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DropDownButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DropDownButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton1.Appearance.Options.UseBackColor = True
        Me.DropDownButton1.Appearance.Options.UseBorderColor = True
        Me.DropDownButton1.Appearance.Options.UseFont = True
        Me.DropDownButton1.Appearance.Options.UseForeColor = True
        Me.DropDownButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.DropDownButton1.DropDownControl = Me.PopupControlContainer1
        Me.DropDownButton1.Location = New System.Drawing.Point(3, 3)
        Me.DropDownButton1.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.DropDownButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.DropDownButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DropDownButton1.LookAndFeel.UseWindowsXPTheme = True
        Me.DropDownButton1.Name = "DropDownButton1"
        Me.DropDownButton1.Size = New System.Drawing.Size(95, 27)
        Me.DropDownButton1.TabIndex = 5
        Me.DropDownButton1.Text = "Bill Format"
        '
        'PopupControlContainer1
        '
        Me.PopupControlContainer1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupControlContainer1.Controls.Add(Me.SeparatorControl10)
        Me.PopupControlContainer1.Controls.Add(Me.LabelControl4)
        Me.PopupControlContainer1.Controls.Add(Me.RadioGroup1)
        Me.PopupControlContainer1.Location = New System.Drawing.Point(18, 90)
        Me.PopupControlContainer1.Manager = Me.BarManager1
        Me.PopupControlContainer1.Name = "PopupControlContainer1"
        Me.PopupControlContainer1.Size = New System.Drawing.Size(220, 355)
        Me.PopupControlContainer1.TabIndex = 40
        Me.PopupControlContainer1.Visible = False
        '
        'SeparatorControl10
        '
        Me.SeparatorControl10.Location = New System.Drawing.Point(85, 10)
        Me.SeparatorControl10.Name = "SeparatorControl10"
        Me.SeparatorControl10.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl10.Size = New System.Drawing.Size(125, 10)
        Me.SeparatorControl10.TabIndex = 2
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(12, 9)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl4.TabIndex = 1
        Me.LabelControl4.Text = "What i print?"
        '
        'RadioGroup1
        '
        Me.RadioGroup1.EditValue = 0
        Me.RadioGroup1.Location = New System.Drawing.Point(15, 28)
        Me.RadioGroup1.MenuManager = Me.BarManager1
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RadioGroup1.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroup1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Without GST (3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "With GST ( 3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Without GST (Temp 1) (3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Without GST(2 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "WithOut GST(Temp2) (3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(5, "WithoutSaving GST(2 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(6, Short), "With Tot Per GST (3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(7, Short), "With GSTNew(3 INCH)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(8, Short), "Without Gst with CashCollect"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(9, Short), "WithOut Gst A5"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(10, Short), "Without GST New (3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(11, Short), "Without GST1 (3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(12, "Fation Store Without Gst with 3 inch"), New DevExpress.XtraEditors.Controls.RadioGroupItem(13, "Fation Store 3 inch"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(14, Short), "With Tot Per GST (2 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(15, "Without GSTNewDis(3 INCH)")})
        Me.RadioGroup1.Size = New System.Drawing.Size(191, 308)
        Me.RadioGroup1.TabIndex = 0
        '
        'lblCounter
        '
        Me.lblCounter.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounter.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblCounter.Appearance.Options.UseFont = True
        Me.lblCounter.Appearance.Options.UseForeColor = True
        Me.lblCounter.Location = New System.Drawing.Point(445, 66)
        Me.lblCounter.Name = "lblCounter"
        Me.lblCounter.Size = New System.Drawing.Size(0, 19)
        Me.lblCounter.TabIndex = 10
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.FlowLayoutPanel1)
        Me.PanelControl3.Controls.Add(Me.SimpleButton11)
        Me.PanelControl3.Controls.Add(Me.DropDownButton2)
        Me.PanelControl3.Controls.Add(Me.SimpleButton9)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(855, 42)
        Me.PanelControl3.TabIndex = 4
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(6, 8)
        Me.CheckEdit1.MenuManager = Me.BarManager1
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit1.Properties.Caption = "Selected PriceList"
        Me.CheckEdit1.Size = New System.Drawing.Size(142, 20)
        Me.CheckEdit1.TabIndex = 19
        '
        'LookUpEdit2
        '
        Me.LookUpEdit2.Location = New System.Drawing.Point(148, 6)
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LookUpEdit2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.LookUpEdit2.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 36, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Master Category", "Master Category", 119, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Company Code", "Company Code", 112, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far)})
        Me.LookUpEdit2.Properties.DataSource = Me.Master_CategoryBindingSource
        Me.LookUpEdit2.Properties.DisplayMember = "Master Category"
        Me.LookUpEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LookUpEdit2.Properties.NullText = "Select Price"
        Me.LookUpEdit2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpEdit2.Properties.ValueMember = "id"
        Me.LookUpEdit2.Size = New System.Drawing.Size(139, 24)
        Me.LookUpEdit2.TabIndex = 18
        '
        'Master_CategoryBindingSource
        '
        Me.Master_CategoryBindingSource.DataMember = "Master Category"
        Me.Master_CategoryBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.Controls.Add(Me.DropDownButton1)
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton20)
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton10)
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton7)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(639, 3)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(214, 39)
        Me.FlowLayoutPanel1.TabIndex = 17
        '
        'SimpleButton20
        '
        Me.SimpleButton20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton20.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton20.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton20.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton20.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton20.Appearance.Options.UseBackColor = True
        Me.SimpleButton20.Appearance.Options.UseBorderColor = True
        Me.SimpleButton20.Appearance.Options.UseFont = True
        Me.SimpleButton20.Appearance.Options.UseForeColor = True
        Me.SimpleButton20.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton20.Image = My.Resources.Resources.push_pin__1_
        Me.SimpleButton20.Location = New System.Drawing.Point(104, 3)
        Me.SimpleButton20.Name = "SimpleButton20"
        Me.SimpleButton20.Size = New System.Drawing.Size(26, 27)
        Me.SimpleButton20.TabIndex = 16
        '
        'DropDownButton3
        '
        Me.DropDownButton3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DropDownButton3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton3.Appearance.Options.UseBackColor = True
        Me.DropDownButton3.Appearance.Options.UseBorderColor = True
        Me.DropDownButton3.Appearance.Options.UseFont = True
        Me.DropDownButton3.Appearance.Options.UseForeColor = True
        Me.DropDownButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.DropDownButton3.DropDownControl = Me.PopupMenu2
        Me.DropDownButton3.Location = New System.Drawing.Point(303, 64)
        Me.DropDownButton3.MenuManager = Me.BarManager1
        Me.DropDownButton3.Name = "DropDownButton3"
        Me.DropDownButton3.Size = New System.Drawing.Size(67, 27)
        Me.DropDownButton3.TabIndex = 15
        Me.DropDownButton3.Text = "Alert"
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DropDownButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton2.Appearance.Options.UseBackColor = True
        Me.DropDownButton2.Appearance.Options.UseBorderColor = True
        Me.DropDownButton2.Appearance.Options.UseFont = True
        Me.DropDownButton2.Appearance.Options.UseForeColor = True
        Me.DropDownButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.DropDownButton2.DropDownControl = Me.PopupMenu1
        Me.DropDownButton2.Location = New System.Drawing.Point(68, 8)
        Me.DropDownButton2.MenuManager = Me.BarManager1
        Me.DropDownButton2.Name = "DropDownButton2"
        Me.DropDownButton2.Size = New System.Drawing.Size(75, 27)
        Me.DropDownButton2.TabIndex = 14
        Me.DropDownButton2.Text = "Setting"
        Me.PopupMenu3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnTodaySales), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCashCounter), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5)})
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
    End Sub
End Class
