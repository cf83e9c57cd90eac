Partial Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.SimpleButton25.Enabled = False
        Me.SimpleButton25.Location = New System.Drawing.Point(236, 73)
        Me.SimpleButton25.Name = "SimpleButton25"
        Me.SimpleButton25.Size = New System.Drawing.Size(108, 29)
        Me.SimpleButton25.TabIndex = 37
        Me.SimpleButton25.Text = "Startup Camera"
        Me.SimpleButton29.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton29.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton29.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton29.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton29.Appearance.Options.UseBackColor = True
        Me.SimpleButton29.Appearance.Options.UseBorderColor = True
        Me.SimpleButton29.Appearance.Options.UseFont = True
        Me.SimpleButton29.Appearance.Options.UseForeColor = True
        Me.SimpleButton29.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton29.Enabled = False
        Me.SimpleButton29.Location = New System.Drawing.Point(346, 73)
        Me.SimpleButton29.Name = "SimpleButton29"
        Me.SimpleButton29.Size = New System.Drawing.Size(108, 29)
        Me.SimpleButton29.TabIndex = 39
        Me.SimpleButton29.Text = "Save Setting"
        Me.SimpleButton24.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton24.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton24.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton24.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton24.Appearance.Options.UseBackColor = True
        Me.SimpleButton24.Appearance.Options.UseBorderColor = True
        Me.SimpleButton24.Appearance.Options.UseFont = True
        Me.SimpleButton24.Appearance.Options.UseForeColor = True
        Me.SimpleButton24.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton24.Location = New System.Drawing.Point(122, 73)
        Me.SimpleButton24.Name = "SimpleButton24"
        Me.SimpleButton24.Size = New System.Drawing.Size(108, 29)
        Me.SimpleButton24.TabIndex = 36
        Me.SimpleButton24.Text = "Make Selection"
        Me.SimpleButton23.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton23.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton23.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton23.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton23.Appearance.Options.UseBackColor = True
        Me.SimpleButton23.Appearance.Options.UseBorderColor = True
        Me.SimpleButton23.Appearance.Options.UseFont = True
        Me.SimpleButton23.Appearance.Options.UseForeColor = True
        Me.SimpleButton23.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton23.Location = New System.Drawing.Point(339, 15)
        Me.SimpleButton23.Name = "SimpleButton23"
        Me.SimpleButton23.Size = New System.Drawing.Size(66, 29)
        Me.SimpleButton23.TabIndex = 34
        Me.SimpleButton23.Text = "Select"
        Me.SimpleButton23.Visible = False
        Me.pnlImageDetected.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.pnlImageDetected.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlImageDetected.Controls.Add(Me.lblExceptoin)
        Me.pnlImageDetected.Controls.Add(Me.LblExtraname)
        Me.pnlImageDetected.Controls.Add(Me.LabelControl56)
        Me.pnlImageDetected.Controls.Add(Me.LabelControl54)
        Me.pnlImageDetected.Controls.Add(Me.lblItemName)
        Me.pnlImageDetected.Controls.Add(Me.lblTimeDiff)
        Me.pnlImageDetected.Controls.Add(Me.PictureBox3)
        Me.pnlImageDetected.Controls.Add(Me.SimpleButton32)
        Me.pnlImageDetected.Controls.Add(Me.SimpleButton33)
        Me.pnlImageDetected.Controls.Add(Me.PictureBox2)
        Me.pnlImageDetected.Location = New System.Drawing.Point(406, 53)
        Me.pnlImageDetected.Name = "pnlImageDetected"
        Me.pnlImageDetected.Size = New System.Drawing.Size(796, 442)
        Me.pnlImageDetected.TabIndex = 68
        Me.pnlImageDetected.Visible = False
        '
        'lblExceptoin
        '
        Me.lblExceptoin.AutoSize = True
        Me.lblExceptoin.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExceptoin.ForeColor = System.Drawing.Color.Red
        Me.lblExceptoin.Location = New System.Drawing.Point(13, 418)
        Me.lblExceptoin.Name = "lblExceptoin"
        Me.lblExceptoin.Size = New System.Drawing.Size(17, 14)
        Me.lblExceptoin.TabIndex = 47
        Me.lblExceptoin.Text = "--"
        '
        'LblExtraname
        '
        Me.LblExtraname.AutoSize = True
        Me.LblExtraname.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.LblExtraname.Location = New System.Drawing.Point(436, 389)
        Me.LblExtraname.Name = "LblExtraname"
        Me.LblExtraname.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblExtraname.Size = New System.Drawing.Size(30, 25)
        Me.LblExtraname.TabIndex = 46
        Me.LblExtraname.Text = "--"
        '
        'LabelControl56
        '
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl56.Appearance.Options.UseFont = True
        Me.LabelControl56.Location = New System.Drawing.Point(425, 338)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(59, 29)
        Me.LabelControl56.TabIndex = 45
        Me.LabelControl56.Text = "Item"
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl54.Appearance.Options.UseFont = True
        Me.LabelControl54.Location = New System.Drawing.Point(667, 342)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(67, 33)
        Me.LabelControl54.TabIndex = 44
        Me.LabelControl54.Text = "Time"
        '
        'lblItemName
        '
        Me.lblItemName.AutoSize = True
        Me.lblItemName.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItemName.Location = New System.Drawing.Point(436, 366)
        Me.lblItemName.Name = "lblItemName"
        Me.lblItemName.Size = New System.Drawing.Size(30, 25)
        Me.lblItemName.TabIndex = 43
        Me.lblItemName.Text = "--"
        '
        'lblTimeDiff
        '
        Me.lblTimeDiff.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeDiff.Appearance.Options.UseFont = True
        Me.lblTimeDiff.Location = New System.Drawing.Point(667, 376)
        Me.lblTimeDiff.Name = "lblTimeDiff"
        Me.lblTimeDiff.Size = New System.Drawing.Size(71, 33)
        Me.lblTimeDiff.TabIndex = 42
        Me.lblTimeDiff.Text = "0:0:0"
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(425, 22)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(355, 310)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 41
        Me.PictureBox3.TabStop = False
        '
        'SimpleButton32
        '
        Me.SimpleButton32.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton32.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton32.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton32.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton32.Appearance.Options.UseBackColor = True
        Me.SimpleButton32.Appearance.Options.UseBorderColor = True
        Me.SimpleButton32.Appearance.Options.UseFont = True
        Me.SimpleButton32.Appearance.Options.UseForeColor = True
        Me.SimpleButton32.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton32.Location = New System.Drawing.Point(111, 375)
        Me.SimpleButton32.Name = "SimpleButton32"
        Me.SimpleButton32.Size = New System.Drawing.Size(93, 39)
        Me.SimpleButton32.TabIndex = 37
        Me.SimpleButton32.Text = "Cancle"
        '
        'SimpleButton33
        '
        Me.SimpleButton33.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton33.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton33.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton33.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton33.Appearance.Options.UseBackColor = True
        Me.SimpleButton33.Appearance.Options.UseBorderColor = True
        Me.SimpleButton33.Appearance.Options.UseFont = True
        Me.SimpleButton33.Appearance.Options.UseForeColor = True
        Me.SimpleButton33.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton33.Location = New System.Drawing.Point(13, 375)
        Me.SimpleButton33.Name = "SimpleButton33"
        Me.SimpleButton33.Size = New System.Drawing.Size(93, 39)
        Me.SimpleButton33.TabIndex = 36
        Me.SimpleButton33.Text = "Retry"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(13, 22)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(390, 345)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 35
        Me.PictureBox2.TabStop = False
        '
        'PanelControl9
        '
        Me.PanelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl9.Controls.Add(Me.CheckEdit5)
        Me.PanelControl9.Controls.Add(Me.CheckEdit4)
        Me.PanelControl9.Controls.Add(Me.SimpleButton35)
        Me.PanelControl9.Controls.Add(Me.LabelControl65)
        Me.PanelControl9.Controls.Add(Me.CheckEdit3)
        Me.PanelControl9.Controls.Add(Me.ChkDueAmount)
        Me.PanelControl9.Controls.Add(Me.ChkDuplicatePrint)
        Me.PanelControl9.Controls.Add(Me.ChkDirectPrint)
        Me.PanelControl9.Controls.Add(Me.ChkPayOption)
        Me.PanelControl9.Location = New System.Drawing.Point(445, 153)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(313, 134)
        Me.PanelControl9.TabIndex = 75
        Me.PanelControl9.Visible = False
        '
        'CheckEdit5
        '
        Me.CheckEdit5.Location = New System.Drawing.Point(19, 102)
        Me.CheckEdit5.Name = "CheckEdit5"
        Me.CheckEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckEdit5.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit5.Properties.Caption = "Allow Outstading?"
        Me.CheckEdit5.Size = New System.Drawing.Size(142, 20)
        Me.CheckEdit5.TabIndex = 63
        '
        'CheckEdit4
        '
        Me.CheckEdit4.Location = New System.Drawing.Point(150, 81)
        Me.CheckEdit4.Name = "CheckEdit4"
        Me.CheckEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckEdit4.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit4.Properties.Caption = "Is PrimeScale?"
        Me.CheckEdit4.Size = New System.Drawing.Size(127, 20)
        Me.CheckEdit4.TabIndex = 62
        '
        'SimpleButton35
        '
        Me.SimpleButton35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton35.Appearance.Options.UseFont = True
        Me.SimpleButton35.Location = New System.Drawing.Point(240, 1)
        Me.SimpleButton35.Name = "SimpleButton35"
        Me.SimpleButton35.Size = New System.Drawing.Size(73, 28)
        Me.SimpleButton35.TabIndex = 61
        Me.SimpleButton35.Text = "Close"
        '
        'LabelControl65
        '
        Me.LabelControl65.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl65.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl65.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl65.Appearance.Options.UseFont = True
        Me.LabelControl65.Appearance.Options.UseForeColor = True
        Me.LabelControl65.Location = New System.Drawing.Point(19, 8)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(64, 25)
        Me.LabelControl65.TabIndex = 60
        Me.LabelControl65.Text = "Setting"
        '
        'frmPOSMain
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelControl9)
        Me.Controls.Add(Me.PnlPaymentOption)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlImageDetected)
        Me.Controls.Add(Me.Pnlwebcam)
        Me.Controls.Add(Me.PnlDueAmount)
        Me.Controls.Add(Me.PanelControl6)
        Me.Controls.Add(Me.PnlStaffManage)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "frmPOSMain"
        Me.Size = New System.Drawing.Size(1475, 643)
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StyleController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaleInvoiceItemListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel2.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        CType(Me.GridControl9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl16.ResumeLayout(False)
        CType(Me.GridLookUpEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrandBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        Me.PanelControl13.PerformLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Master_CategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbLayout.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbOrder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaleInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VariantTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParkBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Park_ListBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        CType(Me.PopupControlContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupControlContainer1.ResumeLayout(False)
        Me.PopupControlContainer1.PerformLayout()
        CType(Me.SeparatorControl10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkDueAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtWeightDisplay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkQuickCust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesMan_MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSalesMan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMinus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.PicRgOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkNoPrint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkDuplicatePrint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkPayOption.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkDirectPrint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepUnPark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnlPaymentOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlPaymentOption.ResumeLayout(False)
        Me.PnlPaymentOption.PerformLayout()
        Me.pnlPrecardDetail.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlDetail.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.CmbWallet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.txtTraID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RBtnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnlStaffManage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlStaffManage.ResumeLayout(False)
        Me.PnlStaffManage.PerformLayout()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        Me.PanelControl6.PerformLayout()
        CType(Me.BehaviorManager2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlDueAmount.ResumeLayout(False)
        Me.PnlDueAmount.PerformLayout()
        CType(Me.txtTAmout.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCashAmount1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChangeAmount1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnlwebcam.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        Me.PanelControl8.PerformLayout()
        CType(Me.ComboBoxEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkDeleteUploadFile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlImageDetected.ResumeLayout(False)
        Me.pnlImageDetected.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        Me.PanelControl9.PerformLayout()
        CType(Me.CheckEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
