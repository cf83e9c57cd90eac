Partial Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPOSMain1))
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SaleInvoiceBindingSource, "OverAllDiscount", True))
        Me.LabelControl12.Location = New System.Drawing.Point(93, 57)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(112, 21)
        Me.LabelControl12.TabIndex = 15
        Me.LabelControl12.Text = "0"
        Me.SeparatorControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl1.LineColor = System.Drawing.Color.OrangeRed
        Me.SeparatorControl1.Location = New System.Drawing.Point(105, 80)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl1.Size = New System.Drawing.Size(124, 10)
        Me.SeparatorControl1.TabIndex = 11
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(13, 56)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(61, 21)
        Me.LabelControl11.TabIndex = 14
        Me.LabelControl11.Text = "Discount"
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(8, 89)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(81, 21)
        Me.LabelControl9.TabIndex = 12
        Me.LabelControl9.Text = "Grand Total"
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Location = New System.Drawing.Point(93, 86)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(114, 30)
        Me.LabelControl10.TabIndex = 13
        Me.LabelControl10.Text = "0"
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(14, 397)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(52, 21)
        Me.LabelControl5.TabIndex = 30
        Me.LabelControl5.Text = "Saving"
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.OrangeRed
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.CmdPayment)
        Me.PanelControl4.Controls.Add(Me.LabelControl20)
        Me.PanelControl4.Controls.Add(Me.ChkNoPrint)
        Me.PanelControl4.Controls.Add(Me.SimpleButton5)
        Me.PanelControl4.Controls.Add(Me.SimpleButton2)
        Me.PanelControl4.Controls.Add(Me.SimpleButton4)
        Me.PanelControl4.Controls.Add(Me.SimpleButton3)
        Me.PanelControl4.Controls.Add(Me.ChkPayOption)
        Me.PanelControl4.Controls.Add(Me.ChkDirectPrint)
        Me.PanelControl4.Location = New System.Drawing.Point(7, 521)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(981, 77)
        Me.PanelControl4.TabIndex = 25
        Me.CmdPayment.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmdPayment.EditValue = "Cash"
        Me.CmdPayment.Location = New System.Drawing.Point(574, 5)
        Me.CmdPayment.Name = "CmdPayment"
        Me.CmdPayment.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmdPayment.Properties.Appearance.Options.UseFont = True
        Me.CmdPayment.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmdPayment.Properties.AppearanceDisabled.Options.UseFont = True
        Me.CmdPayment.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmdPayment.Properties.AppearanceDropDown.Options.UseFont = True
        Me.CmdPayment.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmdPayment.Properties.AppearanceFocused.Options.UseFont = True
        Me.CmdPayment.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmdPayment.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.CmdPayment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmdPayment.Properties.Items.AddRange(New Object() {"Cash", "Cheque", "Wallet", "Credit Card", "Debit Card", "ON A/C"})
        Me.CmdPayment.Size = New System.Drawing.Size(89, 24)
        Me.CmdPayment.TabIndex = 16
        Me.LabelControl20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl20.Appearance.BackColor = System.Drawing.Color.OrangeRed
        Me.LabelControl20.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl20.Appearance.Options.UseBackColor = True
        Me.LabelControl20.Appearance.Options.UseBorderColor = True
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.AppearanceHovered.BackColor = System.Drawing.Color.Tomato
        Me.LabelControl20.AppearanceHovered.Options.UseBackColor = True
        Me.LabelControl20.Location = New System.Drawing.Point(4, 52)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(269, 20)
        Me.LabelControl20.TabIndex = 11
        Me.LabelControl20.Text = "Develop By : Fabrikam Labs"
        Me.ChkNoPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkNoPrint.Location = New System.Drawing.Point(669, 51)
        Me.ChkNoPrint.MenuManager = Me.BarManager1
        Me.ChkNoPrint.Name = "ChkNoPrint"
        Me.ChkNoPrint.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkNoPrint.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.ChkNoPrint.Properties.Appearance.Options.UseFont = True
        Me.ChkNoPrint.Properties.Appearance.Options.UseForeColor = True
        Me.ChkNoPrint.Properties.Caption = "No Print "
        Me.ChkNoPrint.Size = New System.Drawing.Size(88, 23)
        Me.ChkNoPrint.TabIndex = 10
        Me.SimpleButton5.AllowFocus = False
        Me.SimpleButton5.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Appearance.Options.UseForeColor = True
        Me.SimpleButton5.AppearanceHovered.BackColor = System.Drawing.Color.Tomato
        Me.SimpleButton5.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SimpleButton5.Image = CType(resources.GetObject("SimpleButton5.Image"), System.Drawing.Image)
        Me.SimpleButton5.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.SimpleButton5.ImageToTextIndent = 5
        Me.SimpleButton5.Location = New System.Drawing.Point(186, 15)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(101, 33)
        Me.SimpleButton5.TabIndex = 4
        Me.SimpleButton5.Text = "DISCOUNT"
        Me.SimpleButton2.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SimpleButton2.Appearance.BackColor = System.Drawing.Color.Tomato
        Me.SimpleButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton2.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton2.Appearance.Options.UseBackColor = True
        Me.SimpleButton2.Appearance.Options.UseBorderColor = True
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.SimpleButton2.ImageToTextIndent = 5
        Me.SimpleButton2.Location = New System.Drawing.Point(829, 13)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(137, 51)
        Me.SimpleButton2.TabIndex = 3
        Me.SimpleButton2.Text = "TAKE ORDER"
        Me.SimpleButton4.AllowFocus = False
        Me.SimpleButton4.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton4.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Appearance.Options.UseForeColor = True
        Me.SimpleButton4.AppearanceHovered.BackColor = System.Drawing.Color.Tomato
        Me.SimpleButton4.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SimpleButton4.Image = My.Resources.Resources.Clear_Shopping_Cart_29px
        Me.SimpleButton4.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.SimpleButton4.ImageToTextIndent = 5
        Me.SimpleButton4.Location = New System.Drawing.Point(92, 16)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(90, 33)
        Me.SimpleButton4.TabIndex = 2
        Me.SimpleButton4.Text = "CLEAR"
        Me.SimpleButton3.AllowFocus = False
        Me.SimpleButton3.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.AppearanceHovered.BackColor = System.Drawing.Color.Tomato
        Me.SimpleButton3.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SimpleButton3.Image = CType(resources.GetObject("SimpleButton3.Image"), System.Drawing.Image)
        Me.SimpleButton3.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.SimpleButton3.ImageToTextIndent = 5
        Me.SimpleButton3.Location = New System.Drawing.Point(8, 16)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(76, 33)
        Me.SimpleButton3.TabIndex = 1
        Me.SimpleButton3.Text = "PARK"
        Me.ChkPayOption.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkPayOption.Location = New System.Drawing.Point(669, 27)
        Me.ChkPayOption.MenuManager = Me.BarManager1
        Me.ChkPayOption.Name = "ChkPayOption"
        Me.ChkPayOption.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkPayOption.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.ChkPayOption.Properties.Appearance.Options.UseFont = True
        Me.ChkPayOption.Properties.Appearance.Options.UseForeColor = True
        Me.ChkPayOption.Properties.Caption = "Payment Option"
        Me.ChkPayOption.Size = New System.Drawing.Size(156, 23)
        Me.ChkPayOption.TabIndex = 9
        Me.ChkDirectPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkDirectPrint.Location = New System.Drawing.Point(669, 3)
        Me.ChkDirectPrint.MenuManager = Me.BarManager1
        Me.ChkDirectPrint.Name = "ChkDirectPrint"
        Me.ChkDirectPrint.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkDirectPrint.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.ChkDirectPrint.Properties.Appearance.Options.UseFont = True
        Me.ChkDirectPrint.Properties.Appearance.Options.UseForeColor = True
        Me.ChkDirectPrint.Properties.Caption = "Direct Print ?"
        Me.ChkDirectPrint.Size = New System.Drawing.Size(142, 23)
        Me.ChkDirectPrint.TabIndex = 8
        Me.Panel1.BackColor = System.Drawing.Color.OrangeRed
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.SimpleButton12)
        Me.Panel1.Controls.Add(Me.GridControl3)
        Me.Panel1.Location = New System.Drawing.Point(170, 173)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(839, 306)
        Me.Panel1.TabIndex = 41
        Me.Panel1.Visible = False
        Me.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Controls.Add(Me.btnDelete)
        Me.Panel2.Controls.Add(Me.btnUnparkandDel)
        Me.Panel2.Controls.Add(Me.btnUnpark)
        Me.Panel2.Controls.Add(Me.LabelControl13)
        Me.Panel2.Location = New System.Drawing.Point(192, 115)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(351, 93)
        Me.Panel2.TabIndex = 11
        Me.Panel2.Visible = False
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnClose.Location = New System.Drawing.Point(277, 48)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(66, 29)
        Me.btnClose.TabIndex = 14
        Me.btnClose.Text = "Close"
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDelete.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDelete.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnDelete.Appearance.Options.UseBackColor = True
        Me.btnDelete.Appearance.Options.UseFont = True
        Me.btnDelete.Appearance.Options.UseForeColor = True
        Me.btnDelete.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnDelete.Location = New System.Drawing.Point(205, 48)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(66, 29)
        Me.btnDelete.TabIndex = 13
        Me.btnDelete.Text = "Delete"
        Me.btnUnparkandDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUnparkandDel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnparkandDel.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnUnparkandDel.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnUnparkandDel.Appearance.Options.UseBackColor = True
        Me.btnUnparkandDel.Appearance.Options.UseFont = True
        Me.btnUnparkandDel.Appearance.Options.UseForeColor = True
        Me.btnUnparkandDel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnUnparkandDel.Location = New System.Drawing.Point(82, 48)
        Me.btnUnparkandDel.Name = "btnUnparkandDel"
        Me.btnUnparkandDel.Size = New System.Drawing.Size(117, 29)
        Me.btnUnparkandDel.TabIndex = 12
        Me.btnUnparkandDel.Text = "UnPark And Del"
        Me.btnUnpark.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUnpark.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnpark.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnUnpark.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnUnpark.Appearance.Options.UseBackColor = True
        Me.btnUnpark.Appearance.Options.UseFont = True
        Me.btnUnpark.Appearance.Options.UseForeColor = True
        Me.btnUnpark.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnUnpark.Location = New System.Drawing.Point(10, 48)
        Me.btnUnpark.Name = "btnUnpark"
        Me.btnUnpark.Size = New System.Drawing.Size(66, 29)
        Me.btnUnpark.TabIndex = 11
        Me.btnUnpark.Text = "Unpark"
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(15, 15)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(257, 18)
        Me.LabelControl13.TabIndex = 0
        Me.LabelControl13.Text = "Are You Sure UnParking This Record ??"
        Me.SimpleButton12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton12.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton12.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton12.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.SimpleButton12.Appearance.Options.UseBackColor = True
        Me.SimpleButton12.Appearance.Options.UseFont = True
        Me.SimpleButton12.Appearance.Options.UseForeColor = True
        Me.SimpleButton12.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SimpleButton12.Location = New System.Drawing.Point(769, 5)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(66, 29)
        Me.SimpleButton12.TabIndex = 10
        Me.SimpleButton12.Text = "Close"
        Me.GridControl3.DataSource = Me.ParkBindingSource1
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl3.Location = New System.Drawing.Point(0, 38)
        Me.GridControl3.MainView = Me.GridView4
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepUnPark})
        Me.GridControl3.Size = New System.Drawing.Size(839, 268)
        Me.GridControl3.TabIndex = 9
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.colInvoiceID, Me.colBusinessName, Me.GridColumn11, Me.colTotalInvoice, Me.GridColumn12, Me.colTotalTaxable, Me.colTotalTax, Me.colTotalIGST, Me.colTotalSGST, Me.colTotalCGST, Me.colTotalCESS, Me.colGrandTotal, Me.GridColumn13})
        Me.GridView4.GridControl = Me.GridControl3
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.ReadOnly = True
        Me.GridColumn10.FieldName = "id"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.AllowFocus = False
        Me.colInvoiceID.FieldName = "Invoice ID"
        Me.colInvoiceID.Name = "colInvoiceID"
        Me.colInvoiceID.OptionsColumn.AllowEdit = False
        Me.colInvoiceID.OptionsColumn.AllowFocus = False
        Me.colBusinessName.FieldName = "Business Name"
        Me.colBusinessName.Name = "colBusinessName"
        Me.colBusinessName.OptionsColumn.AllowEdit = False
        Me.colBusinessName.OptionsColumn.AllowFocus = False
        Me.colBusinessName.Visible = True
        Me.colBusinessName.VisibleIndex = 0
        Me.GridColumn11.FieldName = "Company Code"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.OptionsColumn.AllowFocus = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        Me.colTotalInvoice.FieldName = "Total Invoice"
        Me.colTotalInvoice.Name = "colTotalInvoice"
        Me.colTotalInvoice.OptionsColumn.AllowEdit = False
        Me.colTotalInvoice.OptionsColumn.AllowFocus = False
        Me.colTotalInvoice.Visible = True
        Me.colTotalInvoice.VisibleIndex = 2
        Me.GridColumn12.FieldName = "Total Discount"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.OptionsColumn.AllowFocus = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 3
        Me.colTotalTaxable.FieldName = "Total Taxable"
        Me.colTotalTaxable.Name = "colTotalTaxable"
        Me.colTotalTaxable.OptionsColumn.AllowEdit = False
        Me.colTotalTaxable.OptionsColumn.AllowFocus = False
        Me.colTotalTaxable.Visible = True
        Me.colTotalTaxable.VisibleIndex = 4
        Me.colTotalTax.FieldName = "Total Tax"
        Me.colTotalTax.Name = "colTotalTax"
        Me.colTotalTax.OptionsColumn.AllowEdit = False
        Me.colTotalTax.OptionsColumn.AllowFocus = False
        Me.colTotalTax.Visible = True
        Me.colTotalTax.VisibleIndex = 5
        Me.colTotalIGST.FieldName = "Total IGST"
        Me.colTotalIGST.Name = "colTotalIGST"
        Me.colTotalIGST.OptionsColumn.AllowEdit = False
        Me.colTotalIGST.OptionsColumn.AllowFocus = False
        Me.colTotalIGST.Visible = True
        Me.colTotalIGST.VisibleIndex = 6
        Me.colTotalSGST.FieldName = "Total SGST"
        Me.colTotalSGST.Name = "colTotalSGST"
        Me.colTotalSGST.OptionsColumn.AllowEdit = False
        Me.colTotalSGST.OptionsColumn.AllowFocus = False
        Me.colTotalSGST.Visible = True
        Me.colTotalSGST.VisibleIndex = 7
        Me.colTotalCGST.FieldName = "Total CGST"
        Me.colTotalCGST.Name = "colTotalCGST"
        Me.colTotalCGST.OptionsColumn.AllowEdit = False
        Me.colTotalCGST.OptionsColumn.AllowFocus = False
        Me.colTotalCGST.Visible = True
        Me.colTotalCGST.VisibleIndex = 8
        Me.colTotalCESS.FieldName = "Total CESS"
        Me.colTotalCESS.Name = "colTotalCESS"
        Me.colTotalCESS.OptionsColumn.AllowEdit = False
        Me.colTotalCESS.OptionsColumn.AllowFocus = False
        Me.colTotalCESS.Visible = True
        Me.colTotalCESS.VisibleIndex = 9
        Me.colGrandTotal.FieldName = "Grand Total"
        Me.colGrandTotal.Name = "colGrandTotal"
        Me.colGrandTotal.OptionsColumn.AllowEdit = False
        Me.colGrandTotal.OptionsColumn.AllowFocus = False
        Me.colGrandTotal.Visible = True
        Me.colGrandTotal.VisibleIndex = 10
        Me.GridColumn13.Caption = "Action"
        Me.GridColumn13.ColumnEdit = Me.RepUnPark
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 11
        Me.RepUnPark.AutoHeight = False
        Me.RepUnPark.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.WorkflowComplete, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, "", Nothing, Nothing, True)})
        Me.RepUnPark.Name = "RepUnPark"
        Me.RepUnPark.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.PnlPaymentOption.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PnlPaymentOption.Controls.Add(Me.PnlDetail)
        Me.PnlPaymentOption.Controls.Add(Me.GridControl4)
        Me.PnlPaymentOption.Controls.Add(Me.btn_Close)
        Me.PnlPaymentOption.Controls.Add(Me.SimpleButton15)
        Me.PnlPaymentOption.Controls.Add(Me.btn_LAYOFF)
        Me.PnlPaymentOption.Controls.Add(Me.btn_OnAC)
        Me.PnlPaymentOption.Controls.Add(Me.btn_DebitCard)
        Me.PnlPaymentOption.Controls.Add(Me.Btn_Wallet)
        Me.PnlPaymentOption.Controls.Add(Me.btn_CreditCard)
        Me.PnlPaymentOption.Controls.Add(Me.btn_Cash)
        Me.PnlPaymentOption.Controls.Add(Me.btn_Cheque)
        Me.PnlPaymentOption.Controls.Add(Me.lblDiscount)
        Me.PnlPaymentOption.Controls.Add(Me.LabelControl14)
        Me.PnlPaymentOption.Location = New System.Drawing.Point(19, 146)
        Me.PnlPaymentOption.Name = "PnlPaymentOption"
        Me.PnlPaymentOption.Size = New System.Drawing.Size(943, 347)
        Me.PnlPaymentOption.TabIndex = 42
        Me.PnlPaymentOption.Visible = False
        Me.PnlDetail.Controls.Add(Me.Panel3)
        Me.PnlDetail.Controls.Add(Me.Panel4)
        Me.PnlDetail.Controls.Add(Me.Panel5)
        Me.PnlDetail.Controls.Add(Me.Panel6)
        Me.PnlDetail.Location = New System.Drawing.Point(370, 76)
        Me.PnlDetail.Name = "PnlDetail"
        Me.PnlDetail.Size = New System.Drawing.Size(200, 173)
        Me.PnlDetail.TabIndex = 32
        Me.PnlDetail.Visible = False
        Me.Panel3.Controls.Add(Me.lbltype)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(195, 28)
        Me.Panel3.TabIndex = 0
        Me.lbltype.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltype.Appearance.Options.UseFont = True
        Me.lbltype.Location = New System.Drawing.Point(3, 4)
        Me.lbltype.Name = "lbltype"
        Me.lbltype.Size = New System.Drawing.Size(51, 16)
        Me.lbltype.TabIndex = 27
        Me.lbltype.Text = "Amount"
        Me.Panel4.Controls.Add(Me.CmbWallet)
        Me.Panel4.Controls.Add(Me.lblDetail)
        Me.Panel4.Controls.Add(Me.cmbBank)
        Me.Panel4.Controls.Add(Me.txtDetail)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(3, 37)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(196, 28)
        Me.Panel4.TabIndex = 1
        Me.CmbWallet.Location = New System.Drawing.Point(60, 3)
        Me.CmbWallet.Name = "CmbWallet"
        Me.CmbWallet.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbWallet.Properties.Appearance.Options.UseFont = True
        Me.CmbWallet.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbWallet.Size = New System.Drawing.Size(126, 22)
        Me.CmbWallet.TabIndex = 0
        Me.lblDetail.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDetail.Appearance.Options.UseFont = True
        Me.lblDetail.Location = New System.Drawing.Point(3, 5)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(37, 16)
        Me.lblDetail.TabIndex = 5
        Me.lblDetail.Text = "Detail"
        Me.cmbBank.Location = New System.Drawing.Point(60, 3)
        Me.cmbBank.Name = "cmbBank"
        Me.cmbBank.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBank.Properties.Appearance.Options.UseFont = True
        Me.cmbBank.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBank.Size = New System.Drawing.Size(108, 22)
        Me.cmbBank.TabIndex = 1
        Me.txtDetail.Location = New System.Drawing.Point(60, 3)
        Me.txtDetail.MenuManager = Me.BarManager1
        Me.txtDetail.Name = "txtDetail"
        Me.txtDetail.Size = New System.Drawing.Size(108, 20)
        Me.txtDetail.TabIndex = 2
        Me.Panel5.Controls.Add(Me.txtTraID)
        Me.Panel5.Controls.Add(Me.lblTraID)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(3, 71)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(196, 28)
        Me.Panel5.TabIndex = 2
        Me.txtTraID.Location = New System.Drawing.Point(60, 4)
        Me.txtTraID.MenuManager = Me.BarManager1
        Me.txtTraID.Name = "txtTraID"
        Me.txtTraID.Properties.Mask.EditMask = "d"
        Me.txtTraID.Size = New System.Drawing.Size(126, 20)
        Me.txtTraID.TabIndex = 0
        Me.lblTraID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTraID.Appearance.Options.UseFont = True
        Me.lblTraID.Location = New System.Drawing.Point(3, 5)
        Me.lblTraID.Name = "lblTraID"
        Me.lblTraID.Size = New System.Drawing.Size(43, 16)
        Me.lblTraID.TabIndex = 6
        Me.lblTraID.Text = "Tra. ID"
        Me.Panel6.Controls.Add(Me.lblAmt)
        Me.Panel6.Controls.Add(Me.txtAmount)
        Me.Panel6.Controls.Add(Me.SimpleButton16)
        Me.Panel6.Controls.Add(Me.btn_ok)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(3, 105)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(194, 65)
        Me.Panel6.TabIndex = 31
        Me.lblAmt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmt.Appearance.Options.UseFont = True
        Me.lblAmt.Location = New System.Drawing.Point(3, 5)
        Me.lblAmt.Name = "lblAmt"
        Me.lblAmt.Size = New System.Drawing.Size(51, 16)
        Me.lblAmt.TabIndex = 7
        Me.lblAmt.Text = "Amount"
        Me.txtAmount.Location = New System.Drawing.Point(60, 4)
        Me.txtAmount.MenuManager = Me.BarManager1
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Properties.EditFormat.FormatString = "N2"
        Me.txtAmount.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAmount.Properties.Mask.EditMask = "N2"
        Me.txtAmount.Size = New System.Drawing.Size(126, 20)
        Me.txtAmount.TabIndex = 0
        Me.SimpleButton16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton16.Appearance.Options.UseFont = True
        Me.SimpleButton16.Location = New System.Drawing.Point(9, 30)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Size = New System.Drawing.Size(73, 28)
        Me.SimpleButton16.TabIndex = 1
        Me.SimpleButton16.Text = "Close"
        Me.btn_ok.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ok.Appearance.Options.UseFont = True
        Me.btn_ok.Location = New System.Drawing.Point(87, 30)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(73, 28)
        Me.btn_ok.TabIndex = 2
        Me.btn_ok.Text = "Ok"
        Me.GridControl4.Location = New System.Drawing.Point(134, 37)
        Me.GridControl4.MainView = Me.GridView6
        Me.GridControl4.MenuManager = Me.BarManager1
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RBtnDelete})
        Me.GridControl4.Size = New System.Drawing.Size(785, 269)
        Me.GridControl4.TabIndex = 28
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        Me.GridView6.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView6.Appearance.GroupRow.Options.UseFont = True
        Me.GridView6.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView6.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView6.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView6.Appearance.Row.Options.UseFont = True
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Col_Type, Me.Col_Detail, Me.Col_T_ID, Me.Col_Amount, Me.Col_User_ID, Me.Col_Company_Code, Me.GridColumn18})
        Me.GridView6.GridControl = Me.GridControl4
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsView.ShowFooter = True
        Me.GridView6.OptionsView.ShowGroupPanel = False
        Me.GridView6.OptionsView.ShowIndicator = False
        Me.Col_Type.Caption = "Type"
        Me.Col_Type.FieldName = "PayType"
        Me.Col_Type.Name = "Col_Type"
        Me.Col_Type.OptionsColumn.AllowEdit = False
        Me.Col_Type.OptionsColumn.AllowFocus = False
        Me.Col_Type.Visible = True
        Me.Col_Type.VisibleIndex = 0
        Me.Col_Detail.Caption = "Detail"
        Me.Col_Detail.FieldName = "Detail"
        Me.Col_Detail.Name = "Col_Detail"
        Me.Col_Detail.OptionsColumn.AllowEdit = False
        Me.Col_Detail.OptionsColumn.AllowFocus = False
        Me.Col_Detail.Visible = True
        Me.Col_Detail.VisibleIndex = 1
        Me.Col_T_ID.Caption = "Tra. ID"
        Me.Col_T_ID.FieldName = "Tra_ID"
        Me.Col_T_ID.Name = "Col_T_ID"
        Me.Col_T_ID.OptionsColumn.AllowEdit = False
        Me.Col_T_ID.OptionsColumn.AllowFocus = False
        Me.Col_T_ID.Visible = True
        Me.Col_T_ID.VisibleIndex = 2
        Me.Col_Amount.Caption = "Amount"
        Me.Col_Amount.DisplayFormat.FormatString = "N2"
        Me.Col_Amount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Col_Amount.FieldName = "Amount"
        Me.Col_Amount.Name = "Col_Amount"
        Me.Col_Amount.OptionsColumn.AllowEdit = False
        Me.Col_Amount.OptionsColumn.AllowFocus = False
        Me.Col_Amount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "SUM={0:0.##}")})
        Me.Col_Amount.Visible = True
        Me.Col_Amount.VisibleIndex = 3
        Me.Col_User_ID.Caption = "User_ID"
        Me.Col_User_ID.FieldName = "User_ID"
        Me.Col_User_ID.Name = "Col_User_ID"
        Me.Col_User_ID.OptionsColumn.AllowEdit = False
        Me.Col_User_ID.OptionsColumn.AllowFocus = False
        Me.Col_Company_Code.Caption = "Company_Code"
        Me.Col_Company_Code.FieldName = "Company_Code"
        Me.Col_Company_Code.Name = "Col_Company_Code"
        Me.Col_Company_Code.OptionsColumn.AllowEdit = False
        Me.Col_Company_Code.OptionsColumn.AllowFocus = False
        Me.GridColumn18.ColumnEdit = Me.RBtnDelete
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 4
        Me.RBtnDelete.AutoHeight = False
        Me.RBtnDelete.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.DeleteItem, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject10, "", Nothing, Nothing, True)})
        Me.RBtnDelete.Name = "RBtnDelete"
        Me.RBtnDelete.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.btn_Close.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Close.Appearance.Options.UseFont = True
        Me.btn_Close.Location = New System.Drawing.Point(702, 311)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(106, 29)
        Me.btn_Close.TabIndex = 8
        Me.btn_Close.Text = "Close"
        Me.SimpleButton15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton15.Appearance.Options.UseFont = True
        Me.SimpleButton15.Enabled = False
        Me.SimpleButton15.Location = New System.Drawing.Point(815, 311)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Size = New System.Drawing.Size(106, 29)
        Me.SimpleButton15.TabIndex = 9
        Me.SimpleButton15.Text = "Submit"
        Me.btn_LAYOFF.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LAYOFF.Appearance.Options.UseFont = True
        Me.btn_LAYOFF.Location = New System.Drawing.Point(13, 273)
        Me.btn_LAYOFF.Name = "btn_LAYOFF"
        Me.btn_LAYOFF.Size = New System.Drawing.Size(113, 36)
        Me.btn_LAYOFF.TabIndex = 7
        Me.btn_LAYOFF.Text = "Lay OFF"
        Me.btn_OnAC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OnAC.Appearance.Options.UseFont = True
        Me.btn_OnAC.Location = New System.Drawing.Point(13, 234)
        Me.btn_OnAC.Name = "btn_OnAC"
        Me.btn_OnAC.Size = New System.Drawing.Size(113, 36)
        Me.btn_OnAC.TabIndex = 6
        Me.btn_OnAC.Text = "ON A/C"
        Me.btn_DebitCard.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_DebitCard.Appearance.Options.UseFont = True
        Me.btn_DebitCard.Location = New System.Drawing.Point(13, 195)
        Me.btn_DebitCard.Name = "btn_DebitCard"
        Me.btn_DebitCard.Size = New System.Drawing.Size(113, 36)
        Me.btn_DebitCard.TabIndex = 5
        Me.btn_DebitCard.Text = "Debit Card"
    End Sub
End Class
