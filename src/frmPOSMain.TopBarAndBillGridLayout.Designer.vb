Partial Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPOSMain))
        Dim GridLevelNode3 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Without GST (3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "With GST ( 3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Without GST (Temp 1) (3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Without GST(2 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "WithOut GST(Temp2) (3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(5, "WithoutSaving GST(2 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(6, Short), "With Tot Per GST (3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(7, Short), "With GSTNew(3 INCH)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(8, Short), "Without Gst with CashCollect"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(9, Short), "WithOut Gst A5"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(10, Short), "Without GST New (3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(11, Short), "Without GST1 (3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(12, "Fation Store Without Gst with 3 inch"), New DevExpress.XtraEditors.Controls.RadioGroupItem(13, "Fation Store 3 inch"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(14, Short), "With Tot Per GST (2 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(15, "Without GSTNewDis(3 INCH)")})
        Me.RadioGroup1.Size = New System.Drawing.Size(191, 308)
        Me.RadioGroup1.TabIndex = 0
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.LabelControl64)
        Me.PanelControl3.Controls.Add(Me.LabelControl61)
        Me.PanelControl3.Controls.Add(Me.SimpleButton17)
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
        'LabelControl64
        '
        Me.LabelControl64.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl64.Appearance.Options.UseFont = True
        Me.LabelControl64.Location = New System.Drawing.Point(267, 23)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl64.TabIndex = 29
        Me.LabelControl64.Text = "Amount"
        Me.LabelControl64.Visible = False
        '
        'LabelControl61
        '
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl61.Appearance.Options.UseFont = True
        Me.LabelControl61.Location = New System.Drawing.Point(267, 5)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl61.TabIndex = 28
        Me.LabelControl61.Text = "Amount"
        Me.LabelControl61.Visible = False
        '
        'SimpleButton17
        '
        Me.SimpleButton17.AllowFocus = False
        Me.SimpleButton17.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton17.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton17.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton17.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton17.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton17.Appearance.Options.UseBackColor = True
        Me.SimpleButton17.Appearance.Options.UseBorderColor = True
        Me.SimpleButton17.Appearance.Options.UseFont = True
        Me.SimpleButton17.Appearance.Options.UseForeColor = True
        Me.SimpleButton17.AppearanceHovered.BackColor = System.Drawing.Color.Tomato
        Me.SimpleButton17.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton17.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton17.Image = My.Resources.Resources.percentage__1_
        Me.SimpleButton17.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.SimpleButton17.ImageToTextIndent = 5
        Me.SimpleButton17.Location = New System.Drawing.Point(514, 6)
        Me.SimpleButton17.Name = "SimpleButton17"
        Me.SimpleButton17.Size = New System.Drawing.Size(121, 27)
        Me.SimpleButton17.TabIndex = 22
        Me.SimpleButton17.Text = "Item Discount"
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
        Me.DropDownButton2.MenuManager = Me.BarManager3
        Me.DropDownButton2.Name = "DropDownButton2"
        Me.DropDownButton2.Size = New System.Drawing.Size(75, 27)
        Me.DropDownButton2.TabIndex = 14
        Me.DropDownButton2.Text = "Setting"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem10), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem11)})
        Me.PopupMenu1.Manager = Me.BarManager3
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'CheckEdit3
        '
        Me.CheckEdit3.Location = New System.Drawing.Point(18, 37)
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckEdit3.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit3.Properties.Caption = "TextBox Weight"
        Me.CheckEdit3.Size = New System.Drawing.Size(122, 20)
        Me.CheckEdit3.TabIndex = 24
        '
        'ChkDueAmount
        '
        Me.ChkDueAmount.Location = New System.Drawing.Point(18, 79)
        Me.ChkDueAmount.Name = "ChkDueAmount"
        Me.ChkDueAmount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ChkDueAmount.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.ChkDueAmount.Properties.Appearance.Options.UseFont = True
        Me.ChkDueAmount.Properties.Appearance.Options.UseForeColor = True
        Me.ChkDueAmount.Properties.Caption = "Due Amount?"
        Me.ChkDueAmount.Size = New System.Drawing.Size(109, 20)
        Me.ChkDueAmount.TabIndex = 23
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PopupControlContainer1)
        Me.PanelControl1.Controls.Add(Me.txtWeightDisplay)
        Me.PanelControl1.Controls.Add(Me.lbl_GiftValue)
        Me.PanelControl1.Controls.Add(Me.LabelControl55)
        Me.PanelControl1.Controls.Add(Me.lblQty)
        Me.PanelControl1.Controls.Add(Me.LabelControl47)
        Me.PanelControl1.Controls.Add(Me.LabelControl48)
        Me.PanelControl1.Controls.Add(Me.ChkQuickCust)
        Me.PanelControl1.Controls.Add(Me.lblBalance)
        Me.PanelControl1.Controls.Add(Me.LabelControl46)
        Me.PanelControl1.Controls.Add(Me.cmbSales)
        Me.PanelControl1.Controls.Add(Me.LabelControl45)
        Me.PanelControl1.Controls.Add(Me.GridControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.PictureEdit4)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl9)
        Me.PanelControl1.Controls.Add(Me.GridLookUpEdit1)
        Me.PanelControl1.Controls.Add(Me.PictureEdit1)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl8)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl2)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.TextEdit2)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.PanelControl4)
        Me.PanelControl1.Controls.Add(Me.LookUpEdit1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 42)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(855, 601)
        Me.PanelControl1.TabIndex = 35
        '
        'txtWeightDisplay
        '
        Me.txtWeightDisplay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtWeightDisplay.EditValue = ""
        Me.txtWeightDisplay.Enabled = False
        Me.txtWeightDisplay.Location = New System.Drawing.Point(340, 15)
        Me.txtWeightDisplay.Name = "txtWeightDisplay"
        Me.txtWeightDisplay.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtWeightDisplay.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtWeightDisplay.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtWeightDisplay.Properties.Appearance.Options.UseBackColor = True
        Me.txtWeightDisplay.Properties.Appearance.Options.UseFont = True
        Me.txtWeightDisplay.Properties.Appearance.Options.UseForeColor = True
        Me.txtWeightDisplay.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtWeightDisplay.Properties.ReadOnly = True
        Me.txtWeightDisplay.Size = New System.Drawing.Size(141, 26)
        Me.txtWeightDisplay.TabIndex = 62
        '
        'lbl_GiftValue
        '
        Me.lbl_GiftValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_GiftValue.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_GiftValue.Location = New System.Drawing.Point(951, 393)
        Me.lbl_GiftValue.Name = "lbl_GiftValue"
        Me.lbl_GiftValue.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl_GiftValue.Size = New System.Drawing.Size(90, 21)
        Me.lbl_GiftValue.TabIndex = 61
        Me.lbl_GiftValue.Text = "0              "
        '
        'LabelControl55
        '
        Me.LabelControl55.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl55.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl55.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl55.Appearance.Options.UseFont = True
        Me.LabelControl55.Appearance.Options.UseForeColor = True
        Me.LabelControl55.Location = New System.Drawing.Point(426, 396)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl55.TabIndex = 59
        Me.LabelControl55.Text = "GiftPoint"
        '
        'lblQty
        '
        Me.lblQty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblQty.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblQty.Location = New System.Drawing.Point(1143, 389)
        Me.lblQty.Name = "lblQty"
        Me.lblQty.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblQty.Size = New System.Drawing.Size(75, 21)
        Me.lblQty.TabIndex = 58
        Me.lblQty.Text = "0              "
        '
        'LabelControl47
        '
        Me.LabelControl47.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl47.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl47.Appearance.Options.UseFont = True
        Me.LabelControl47.Location = New System.Drawing.Point(585, 389)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(0, 21)
        Me.LabelControl47.TabIndex = 57
        '
        'LabelControl48
        '
        Me.LabelControl48.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl48.Appearance.Options.UseFont = True
        Me.LabelControl48.Location = New System.Drawing.Point(492, 389)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(27, 21)
        Me.LabelControl48.TabIndex = 56
        Me.LabelControl48.Text = "Qty"
        '
        'ChkQuickCust
        '
        Me.ChkQuickCust.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkQuickCust.Location = New System.Drawing.Point(440, 448)
        Me.ChkQuickCust.Name = "ChkQuickCust"
        Me.ChkQuickCust.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ChkQuickCust.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.ChkQuickCust.Properties.Appearance.Options.UseFont = True
        Me.ChkQuickCust.Properties.Appearance.Options.UseForeColor = True
        Me.ChkQuickCust.Properties.Caption = "Quick Customer Save"
        Me.ChkQuickCust.Size = New System.Drawing.Size(163, 20)
        Me.ChkQuickCust.TabIndex = 21
        '
        'lblBalance
        '
        Me.lblBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBalance.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblBalance.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblBalance.Appearance.Options.UseFont = True
        Me.lblBalance.Appearance.Options.UseForeColor = True
        Me.lblBalance.Location = New System.Drawing.Point(190, 451)
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.Size = New System.Drawing.Size(8, 16)
        Me.lblBalance.TabIndex = 52
        Me.lblBalance.Text = "0"
        '
        'LabelControl46
        '
        Me.LabelControl46.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl46.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl46.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl46.Appearance.Options.UseFont = True
        Me.LabelControl46.Appearance.Options.UseForeColor = True
        Me.LabelControl46.Location = New System.Drawing.Point(133, 451)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl46.TabIndex = 18
        Me.LabelControl46.Text = "Balance"
        '
        'cmbSales
        '
        Me.cmbSales.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSales.Location = New System.Drawing.Point(91, 420)
        Me.cmbSales.Name = "cmbSales"
        Me.cmbSales.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.cmbSales.Properties.Appearance.Options.UseFont = True
        Me.cmbSales.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cmbSales.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSales.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Salesman_ID", "Salesman_ID", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Saleman_Code", "Salesman Code"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Saleman_Name", "Salesman Name")})
        Me.cmbSales.Properties.DataSource = Me.SalesMan_MasterBindingSource
        Me.cmbSales.Properties.DisplayMember = "Saleman_Name"
        Me.cmbSales.Properties.EditFormat.FormatString = "N2"
        Me.cmbSales.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cmbSales.Properties.NullText = ""
        Me.cmbSales.Properties.ValueMember = "Salesman_ID"
        Me.cmbSales.Size = New System.Drawing.Size(432, 24)
        Me.cmbSales.TabIndex = 18
        '
        'SalesMan_MasterBindingSource
        '
        Me.SalesMan_MasterBindingSource.DataMember = "SalesMan_Master"
        Me.SalesMan_MasterBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'LabelControl45
        '
        Me.LabelControl45.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl45.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl45.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl45.Appearance.Options.UseFont = True
        Me.LabelControl45.Appearance.Options.UseForeColor = True
        Me.LabelControl45.Location = New System.Drawing.Point(17, 423)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(66, 17)
        Me.LabelControl45.TabIndex = 51
        Me.LabelControl45.Text = "Sale's Man"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataSource = Me.SaleInvoiceItemListBindingSource
        GridLevelNode3.RelationName = "Level1"
        Me.GridControl2.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode3})
        Me.GridControl2.Location = New System.Drawing.Point(5, 53)
        Me.GridControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.GridControl2.MainView = Me.GridView5
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit3, Me.RepositoryItemTextEdit2, Me.RepositoryItemButtonEdit4, Me.RepositoryItemButtonEdit5, Me.RepositoryItemButtonEdit6, Me.btnPlus, Me.btnMinus, Me.btnSalesMan})
        Me.GridControl2.Size = New System.Drawing.Size(844, 333)
        Me.GridControl2.TabIndex = 50
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.Appearance.EvenRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.EvenRow.Options.UseFont = True
        Me.GridView5.Appearance.FocusedCell.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView5.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView5.Appearance.FocusedCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Blue
        Me.GridView5.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView5.Appearance.FocusedCell.Options.UseFont = True
        Me.GridView5.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView5.Appearance.FocusedRow.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView5.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView5.Appearance.FocusedRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView5.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView5.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView5.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView5.Appearance.GroupRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.GroupRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView5.Appearance.GroupRow.Options.UseFont = True
        Me.GridView5.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView5.Appearance.HeaderPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView5.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView5.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView5.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView5.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView5.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView5.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView5.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView5.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView5.Appearance.OddRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.OddRow.Options.UseFont = True
        Me.GridView5.Appearance.Row.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.Row.Options.UseFont = True
        Me.GridView5.Appearance.RowSeparator.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.RowSeparator.Options.UseFont = True
        Me.GridView5.Appearance.SelectedRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView5.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView5.Appearance.SelectedRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView5.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView5.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView5.Appearance.SelectedRow.Options.UseFont = True
        Me.GridView5.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colItem, Me.ColGujaratiName, Me.colDescription, Me.colType, Me.GridColumn1, Me.colQuantity, Me.GridColumn2, Me.GridColumn3, Me.colTotalDiscount, Me.colTaxableValues, Me.colCGST, Me.colCGSTAmt_, Me.colSGST, Me.colSGSTAmt_, Me.colIGST, Me.colIGSTAmt_, Me.colCESS, Me.colCESSAmt_, Me.colTotalAmt_, Me.colInvoiceCode, Me.colCompanyCode, Me.colLastQuantity, Me.GridColumn17, Me.perdiscount, Me.GridColumn15, Me.GridColumn14, Me.GridColumn7, Me.GridColumn8, Me.stablerate, Me.colweightfrommachine, Me.colGSTDiscount, Me.colWithoutGSTRate_New, Me.colposweight, Me.colmesure, Me.colB2cTaxable, Me.colsaving, Me.GridColumn9, Me.colwithoutGSTTotal, Me.colWithoutGSTDiscount, Me.colWithoutGSTRate, Me.ColSalesman_ID, Me.ColSell_Include_Tax})
        Me.GridView5.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GridView5.GridControl = Me.GridControl2
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.Inplace
        Me.GridView5.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView5.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView5.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView5.OptionsSelection.MultiSelect = True
        Me.GridView5.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView5.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.OptionsView.ShowIndicator = False
        Me.GridView5.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView5.RowHeight = 40
        Me.GridView5.ViewCaptionHeight = 30
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        '
        'ColGujaratiName
        '
        Me.ColGujaratiName.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.ColGujaratiName.AppearanceCell.Options.UseFont = True
        Me.ColGujaratiName.AppearanceHeader.BackColor = System.Drawing.Color.OrangeRed
        Me.ColGujaratiName.AppearanceHeader.BorderColor = System.Drawing.Color.OrangeRed
        Me.ColGujaratiName.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.ColGujaratiName.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.ColGujaratiName.AppearanceHeader.Options.UseBackColor = True
        Me.ColGujaratiName.AppearanceHeader.Options.UseBorderColor = True
        Me.ColGujaratiName.AppearanceHeader.Options.UseFont = True
        Me.ColGujaratiName.AppearanceHeader.Options.UseForeColor = True
        Me.ColGujaratiName.Caption = "Extra Name"
        Me.ColGujaratiName.FieldName = "GujaratiName"
        Me.ColGujaratiName.Name = "ColGujaratiName"
        Me.ColGujaratiName.OptionsColumn.AllowEdit = False
        Me.ColGujaratiName.OptionsColumn.AllowFocus = False
        Me.ColGujaratiName.Visible = True
        Me.ColGujaratiName.VisibleIndex = 1
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        '
        'colType
        '
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "HSN/SAC"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'colQuantity
        '
        Me.colQuantity.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colQuantity.AppearanceCell.Options.UseFont = True
        Me.colQuantity.AppearanceCell.Options.UseTextOptions = True
        Me.colQuantity.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQuantity.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.colQuantity.AppearanceHeader.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colQuantity.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.colQuantity.AppearanceHeader.Options.UseFont = True
        Me.colQuantity.AppearanceHeader.Options.UseForeColor = True
        Me.colQuantity.Caption = "Qty"
        Me.colQuantity.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.colQuantity.FieldName = "Quantity"
        Me.colQuantity.Name = "colQuantity"
        Me.colQuantity.OptionsColumn.AllowEdit = False
        Me.colQuantity.Visible = True
        Me.colQuantity.VisibleIndex = 2
        Me.colQuantity.Width = 69
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.GridColumn2.AppearanceHeader.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.GridColumn2.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn2.Caption = "Rate2"
        Me.GridColumn2.FieldName = "1/Rate"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 8
        Me.GridColumn2.Width = 20
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "1/Discount"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'colTotalDiscount
        '
        Me.colTotalDiscount.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.colTotalDiscount.AppearanceCell.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.colTotalDiscount.AppearanceCell.Options.UseFont = True
        Me.colTotalDiscount.AppearanceCell.Options.UseForeColor = True
        Me.colTotalDiscount.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.colTotalDiscount.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.colTotalDiscount.AppearanceHeader.Options.UseFont = True
        Me.colTotalDiscount.AppearanceHeader.Options.UseForeColor = True
        Me.colTotalDiscount.Caption = "Saving"
        Me.colTotalDiscount.FieldName = "Total Discount"
        Me.colTotalDiscount.Name = "colTotalDiscount"
        Me.colTotalDiscount.Visible = True
        Me.colTotalDiscount.VisibleIndex = 4
        Me.colTotalDiscount.Width = 50
        '
        'colTaxableValues
        '
        Me.colTaxableValues.FieldName = "Taxable Values"
        Me.colTaxableValues.Name = "colTaxableValues"
        '
        'colCGST
        '
        Me.colCGST.FieldName = "CGST"
        Me.colCGST.Name = "colCGST"
        '
        'colCGSTAmt_
        '
        Me.colCGSTAmt_.FieldName = "CGST Amt_"
        Me.colCGSTAmt_.Name = "colCGSTAmt_"
        '
        'colSGST
        '
        Me.colSGST.FieldName = "SGST"
        Me.colSGST.Name = "colSGST"
        '
        'colSGSTAmt_
        '
        Me.colSGSTAmt_.FieldName = "SGST Amt_"
        Me.colSGSTAmt_.Name = "colSGSTAmt_"
        '
        'colIGST
        '
        Me.colIGST.FieldName = "IGST"
        Me.colIGST.Name = "colIGST"
        '
        'colIGSTAmt_
        '
        Me.colIGSTAmt_.FieldName = "IGST Amt_"
        Me.colIGSTAmt_.Name = "colIGSTAmt_"
        '
        'colCESS
        '
        Me.colCESS.FieldName = "CESS"
        Me.colCESS.Name = "colCESS"
        '
        'colCESSAmt_
        '
        Me.colCESSAmt_.FieldName = "CESS Amt_"
        Me.colCESSAmt_.Name = "colCESSAmt_"
        '
        'colTotalAmt_
        '
        Me.colTotalAmt_.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTotalAmt_.AppearanceCell.ForeColor = System.Drawing.Color.OrangeRed
        Me.colTotalAmt_.AppearanceCell.Options.UseFont = True
        Me.colTotalAmt_.AppearanceCell.Options.UseForeColor = True
        Me.colTotalAmt_.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.colTotalAmt_.AppearanceHeader.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colTotalAmt_.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.colTotalAmt_.AppearanceHeader.Options.UseFont = True
        Me.colTotalAmt_.AppearanceHeader.Options.UseForeColor = True
        Me.colTotalAmt_.Caption = "Total12"
        Me.colTotalAmt_.DisplayFormat.FormatString = "₹ {0}"
        Me.colTotalAmt_.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colTotalAmt_.FieldName = "Total Amt_"
        Me.colTotalAmt_.Name = "colTotalAmt_"
        Me.colTotalAmt_.OptionsColumn.AllowEdit = False
        Me.colTotalAmt_.Width = 60
        '
        'colInvoiceCode
        '
        Me.colInvoiceCode.FieldName = "Invoice Code"
        Me.colInvoiceCode.Name = "colInvoiceCode"
        '
        'colCompanyCode
        '
        Me.colCompanyCode.FieldName = "Company Code"
        Me.colCompanyCode.Name = "colCompanyCode"
        '
        'colLastQuantity
        '
        Me.colLastQuantity.FieldName = "Last Quantity"
        Me.colLastQuantity.Name = "colLastQuantity"
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GridColumn17.AppearanceCell.Options.UseFont = True
        Me.GridColumn17.AppearanceHeader.BackColor = System.Drawing.Color.OrangeRed
        Me.GridColumn17.AppearanceHeader.BorderColor = System.Drawing.Color.OrangeRed
        Me.GridColumn17.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.GridColumn17.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.GridColumn17.AppearanceHeader.Options.UseBackColor = True
        Me.GridColumn17.AppearanceHeader.Options.UseBorderColor = True
        Me.GridColumn17.AppearanceHeader.Options.UseFont = True
        Me.GridColumn17.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn17.Caption = "SalesMan"
        Me.GridColumn17.ColumnEdit = Me.btnSalesMan
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.FixedWidth = True
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 10
        Me.GridColumn17.Width = 47
        '
        'btnSalesMan
        '
        Me.btnSalesMan.AutoHeight = False
        Me.btnSalesMan.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources._15, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.btnSalesMan.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSalesMan.Name = "btnSalesMan"
        Me.btnSalesMan.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'perdiscount
        '
        Me.perdiscount.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.perdiscount.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.perdiscount.AppearanceHeader.Options.UseFont = True
        Me.perdiscount.AppearanceHeader.Options.UseForeColor = True
        Me.perdiscount.ColumnEdit = Me.RepositoryItemButtonEdit6
        Me.perdiscount.Image = CType(resources.GetObject("perdiscount.Image"), System.Drawing.Image)
        Me.perdiscount.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.perdiscount.MaxWidth = 49
        Me.perdiscount.Name = "perdiscount"
        Me.perdiscount.OptionsColumn.FixedWidth = True
        Me.perdiscount.ToolTip = "Discount"
        Me.perdiscount.Visible = True
        Me.perdiscount.VisibleIndex = 13
        Me.perdiscount.Width = 49
        '
        'RepositoryItemButtonEdit6
        '
        Me.RepositoryItemButtonEdit6.AutoHeight = False
        SerializableAppearanceObject16.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject16.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject16.Options.UseFont = True
        SerializableAppearanceObject16.Options.UseForeColor = True
        SerializableAppearanceObject17.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject17.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject17.Options.UseFont = True
        SerializableAppearanceObject17.Options.UseForeColor = True
        SerializableAppearanceObject18.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject18.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject18.Options.UseFont = True
        SerializableAppearanceObject18.Options.UseForeColor = True
        SerializableAppearanceObject19.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject19.ForeColor = System.Drawing.Color.Teal
        SerializableAppearanceObject19.Options.UseFont = True
        SerializableAppearanceObject19.Options.UseForeColor = True
        Me.RepositoryItemButtonEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "D", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.TopCenter, CType(resources.GetObject("RepositoryItemButtonEdit6.Buttons"), System.Drawing.Image), "", New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject16, SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit6.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.RepositoryItemButtonEdit6.Name = "RepositoryItemButtonEdit6"
        Me.RepositoryItemButtonEdit6.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.GridColumn15.AppearanceHeader.Options.UseFont = True
        Me.GridColumn15.ColumnEdit = Me.btnPlus
        Me.GridColumn15.Image = My.Resources.Resources.aaa
        Me.GridColumn15.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.GridColumn15.MaxWidth = 47
        Me.GridColumn15.MinWidth = 47
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.FixedWidth = True
        Me.GridColumn15.ToolTip = "Qty Increase"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 11
        Me.GridColumn15.Width = 47
        '
        'btnPlus
        '
        Me.btnPlus.Appearance.BackColor = System.Drawing.Color.White
        Me.btnPlus.Appearance.Options.UseBackColor = True
        Me.btnPlus.AutoHeight = False
        Me.btnPlus.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.aaa, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject20, "", Nothing, Nothing, True)})
        Me.btnPlus.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.GridColumn14.AppearanceHeader.Options.UseFont = True
        Me.GridColumn14.ColumnEdit = Me.btnMinus
        Me.GridColumn14.Image = My.Resources.Resources.dsgerh1
        Me.GridColumn14.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.GridColumn14.MaxWidth = 47
        Me.GridColumn14.MinWidth = 47
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.FixedWidth = True
        Me.GridColumn14.ToolTip = "Qty Decrease"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 12
        Me.GridColumn14.Width = 47
        '
        'btnMinus
        '
        Me.btnMinus.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMinus.Appearance.Image = My.Resources.Resources.Plus_15px
        Me.btnMinus.Appearance.Options.UseBackColor = True
        Me.btnMinus.Appearance.Options.UseImage = True
        Me.btnMinus.AutoHeight = False
        Me.btnMinus.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.dsgerh1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject21, "", Nothing, Nothing, True)})
        Me.btnMinus.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn7.AppearanceHeader.Options.UseFont = True
        Me.GridColumn7.Caption = "GridColumn7"
        Me.GridColumn7.ColumnEdit = Me.RepositoryItemButtonEdit4
        Me.GridColumn7.Image = My.Resources.Resources.RecycleBin
        Me.GridColumn7.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.GridColumn7.MaxWidth = 47
        Me.GridColumn7.MinWidth = 47
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.FixedWidth = True
        Me.GridColumn7.ToolTip = "Delete Item"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 15
        Me.GridColumn7.Width = 47
        '
        'RepositoryItemButtonEdit4
        '
        Me.RepositoryItemButtonEdit4.Appearance.BackColor = System.Drawing.Color.White
        Me.RepositoryItemButtonEdit4.Appearance.Image = CType(resources.GetObject("RepositoryItemButtonEdit4.Appearance.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit4.Appearance.Options.UseBackColor = True
        Me.RepositoryItemButtonEdit4.Appearance.Options.UseImage = True
        Me.RepositoryItemButtonEdit4.AutoHeight = False
    End Sub

End Class
