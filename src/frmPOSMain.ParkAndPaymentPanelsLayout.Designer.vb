Partial Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        CType(Me.ChkDuplicatePrint.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkPayOption.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkDirectPrint.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepUnPark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnlPaymentOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlPaymentOption.SuspendLayout()
        Me.pnlPrecardDetail.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.LabelControl59.Appearance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelControl60.Appearance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelControl62.Appearance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.LabelControl63.Appearance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlDetail.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.lblGiftPoint.Appearance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbltype.Appearance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.CmbWallet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDetail.Appearance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBank.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.txtTraID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTraID.Appearance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.lblAmt.Appearance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RBtnDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlStaffManage.SuspendLayout()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ChkDuplicatePrint
        '
        Me.ChkDuplicatePrint.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ChkDuplicatePrint.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.ChkDuplicatePrint.Properties.Appearance.Options.UseFont = True
        Me.ChkDuplicatePrint.Properties.Appearance.Options.UseForeColor = True
        Me.ChkDuplicatePrint.Properties.Caption = "Duplicate Print ?"
        Me.ChkDuplicatePrint.Size = New System.Drawing.Size(134, 20)
        Me.ChkDuplicatePrint.TabIndex = 21
        '
        'ChkPayOption
        '
        Me.ChkPayOption.Location = New System.Drawing.Point(150, 57)
        Me.ChkPayOption.Name = "ChkPayOption"
        Me.ChkPayOption.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ChkPayOption.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.ChkPayOption.Properties.Appearance.Options.UseFont = True
        Me.ChkPayOption.Properties.Appearance.Options.UseForeColor = True
        Me.ChkPayOption.Properties.Caption = "Payment Option"
        Me.ChkPayOption.Size = New System.Drawing.Size(127, 20)
        Me.ChkPayOption.TabIndex = 19
        '
        'ChkDirectPrint
        '
        Me.ChkDirectPrint.Location = New System.Drawing.Point(18, 58)
        Me.ChkDirectPrint.Name = "ChkDirectPrint"
        Me.ChkDirectPrint.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ChkDirectPrint.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.ChkDirectPrint.Properties.Appearance.Options.UseFont = True
        Me.ChkDirectPrint.Properties.Appearance.Options.UseForeColor = True
        Me.ChkDirectPrint.Properties.Caption = "Direct Print ?"
        Me.ChkDirectPrint.Size = New System.Drawing.Size(109, 20)
        Me.ChkDirectPrint.TabIndex = 18
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel1.Controls.Add(Me.LabelControl49)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.SimpleButton12)
        Me.Panel1.Controls.Add(Me.GridControl3)
        Me.Panel1.Location = New System.Drawing.Point(170, 99)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(839, 306)
        Me.Panel1.TabIndex = 41
        Me.Panel1.Visible = False
        '
        'LabelControl49
        '
        Me.LabelControl49.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl49.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl49.Appearance.Options.UseFont = True
        Me.LabelControl49.Appearance.Options.UseForeColor = True
        Me.LabelControl49.Location = New System.Drawing.Point(13, 9)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(84, 21)
        Me.LabelControl49.TabIndex = 57
        Me.LabelControl49.Text = "Park Detail"
        '
        'Panel2
        '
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
        '
        'btnClose
        '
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
        '
        'btnDelete
        '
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
        '
        'btnUnparkandDel
        '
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
        '
        'btnUnpark
        '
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
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(15, 15)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(257, 18)
        Me.LabelControl13.TabIndex = 0
        Me.LabelControl13.Text = "Are You Sure UnParking This Record ??"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton12.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton12.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton12.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton12.Appearance.Options.UseBackColor = True
        Me.SimpleButton12.Appearance.Options.UseBorderColor = True
        Me.SimpleButton12.Appearance.Options.UseFont = True
        Me.SimpleButton12.Appearance.Options.UseForeColor = True
        Me.SimpleButton12.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton12.Location = New System.Drawing.Point(769, 5)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(66, 29)
        Me.SimpleButton12.TabIndex = 10
        Me.SimpleButton12.Text = "Close"
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.ParkBindingSource1
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl3.Location = New System.Drawing.Point(0, 38)
        Me.GridControl3.MainView = Me.GridView4
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepUnPark})
        Me.GridControl3.Size = New System.Drawing.Size(839, 268)
        Me.GridControl3.TabIndex = 9
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView4.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView4.Appearance.GroupFooter.Options.UseTextOptions = True
        Me.GridView4.Appearance.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView4.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.GroupRow.Options.UseFont = True
        Me.GridView4.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Maroon
        Me.GridView4.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView4.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView4.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView4.Appearance.Row.Options.UseFont = True
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.colInvoiceID, Me.colBusinessName, Me.GridColumn11, Me.colTotalInvoice, Me.GridColumn12, Me.colTotalTaxable, Me.colTotalTax, Me.colTotalIGST, Me.colTotalSGST, Me.colTotalCGST, Me.colTotalCESS, Me.colGrandTotal, Me.GridColumn13, Me.ColSalesman_ID1})
        Me.GridView4.GridControl = Me.GridControl3
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.ReadOnly = True
        Me.GridView4.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView4.OptionsView.EnableAppearanceOddRow = True
        Me.GridView4.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn10, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn10
        '
        Me.GridColumn10.FieldName = "id"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.AllowFocus = False
        '
        'colInvoiceID
        '
        Me.colInvoiceID.FieldName = "Invoice ID"
        Me.colInvoiceID.Name = "colInvoiceID"
        Me.colInvoiceID.OptionsColumn.AllowEdit = False
        Me.colInvoiceID.OptionsColumn.AllowFocus = False
        '
        'colBusinessName
        '
        Me.colBusinessName.FieldName = "Business Name"
        Me.colBusinessName.Name = "colBusinessName"
        Me.colBusinessName.OptionsColumn.AllowEdit = False
        Me.colBusinessName.OptionsColumn.AllowFocus = False
        Me.colBusinessName.Visible = True
        Me.colBusinessName.VisibleIndex = 0
        '
        'GridColumn11
        '
        Me.GridColumn11.FieldName = "Company Code"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.OptionsColumn.AllowFocus = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        '
        'colTotalInvoice
        '
        Me.colTotalInvoice.FieldName = "Total Invoice"
        Me.colTotalInvoice.Name = "colTotalInvoice"
        Me.colTotalInvoice.OptionsColumn.AllowEdit = False
        Me.colTotalInvoice.OptionsColumn.AllowFocus = False
        Me.colTotalInvoice.Visible = True
        Me.colTotalInvoice.VisibleIndex = 2
        '
        'GridColumn12
        '
        Me.GridColumn12.FieldName = "Total Discount"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.OptionsColumn.AllowFocus = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 3
        '
        'colTotalTaxable
        '
        Me.colTotalTaxable.FieldName = "Total Taxable"
        Me.colTotalTaxable.Name = "colTotalTaxable"
        Me.colTotalTaxable.OptionsColumn.AllowEdit = False
        Me.colTotalTaxable.OptionsColumn.AllowFocus = False
        Me.colTotalTaxable.Visible = True
        Me.colTotalTaxable.VisibleIndex = 4
        '
        'colTotalTax
        '
        Me.colTotalTax.FieldName = "Total Tax"
        Me.colTotalTax.Name = "colTotalTax"
        Me.colTotalTax.OptionsColumn.AllowEdit = False
        Me.colTotalTax.OptionsColumn.AllowFocus = False
        Me.colTotalTax.Visible = True
        Me.colTotalTax.VisibleIndex = 5
        '
        'colTotalIGST
        '
        Me.colTotalIGST.FieldName = "Total IGST"
        Me.colTotalIGST.Name = "colTotalIGST"
        Me.colTotalIGST.OptionsColumn.AllowEdit = False
        Me.colTotalIGST.OptionsColumn.AllowFocus = False
        Me.colTotalIGST.Visible = True
        Me.colTotalIGST.VisibleIndex = 6
        '
        'colTotalSGST
        '
        Me.colTotalSGST.FieldName = "Total SGST"
        Me.colTotalSGST.Name = "colTotalSGST"
        Me.colTotalSGST.OptionsColumn.AllowEdit = False
        Me.colTotalSGST.OptionsColumn.AllowFocus = False
        Me.colTotalSGST.Visible = True
        Me.colTotalSGST.VisibleIndex = 7
        '
        'colTotalCGST
        '
        Me.colTotalCGST.FieldName = "Total CGST"
        Me.colTotalCGST.Name = "colTotalCGST"
        Me.colTotalCGST.OptionsColumn.AllowEdit = False
        Me.colTotalCGST.OptionsColumn.AllowFocus = False
        Me.colTotalCGST.Visible = True
        Me.colTotalCGST.VisibleIndex = 8
        '
        'colTotalCESS
        '
        Me.colTotalCESS.FieldName = "Total CESS"
        Me.colTotalCESS.Name = "colTotalCESS"
        Me.colTotalCESS.OptionsColumn.AllowEdit = False
        Me.colTotalCESS.OptionsColumn.AllowFocus = False
        Me.colTotalCESS.Visible = True
        Me.colTotalCESS.VisibleIndex = 9
        '
        'colGrandTotal
        '
        Me.colGrandTotal.FieldName = "Grand Total"
        Me.colGrandTotal.Name = "colGrandTotal"
        Me.colGrandTotal.OptionsColumn.AllowEdit = False
        Me.colGrandTotal.OptionsColumn.AllowFocus = False
        Me.colGrandTotal.Visible = True
        Me.colGrandTotal.VisibleIndex = 10
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Action"
        Me.GridColumn13.ColumnEdit = Me.RepUnPark
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 11
        '
        'RepUnPark
        '
        Me.RepUnPark.AutoHeight = False
        Me.RepUnPark.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.WorkflowComplete, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.RepUnPark.Name = "RepUnPark"
        Me.RepUnPark.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'ColSalesman_ID1
        '
        Me.ColSalesman_ID1.Caption = "Salesman_ID"
        Me.ColSalesman_ID1.FieldName = "Salesman_ID"
        Me.ColSalesman_ID1.Name = "ColSalesman_ID1"
        Me.ColSalesman_ID1.OptionsColumn.AllowEdit = False
        Me.ColSalesman_ID1.OptionsColumn.AllowFocus = False
        '
        'PnlPaymentOption
        '
        Me.PnlPaymentOption.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PnlPaymentOption.Controls.Add(Me.pnlPrecardDetail)
        Me.PnlPaymentOption.Controls.Add(Me.SimpleButton30)
        Me.PnlPaymentOption.Controls.Add(Me.btn_GiftCard)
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
        Me.PnlPaymentOption.Location = New System.Drawing.Point(197, 74)
        Me.PnlPaymentOption.Name = "PnlPaymentOption"
        Me.PnlPaymentOption.Size = New System.Drawing.Size(943, 347)
        Me.PnlPaymentOption.TabIndex = 42
        Me.PnlPaymentOption.Visible = False
        '
        'pnlPrecardDetail
        '
        Me.pnlPrecardDetail.Controls.Add(Me.Panel7)
        Me.pnlPrecardDetail.Controls.Add(Me.Panel9)
        Me.pnlPrecardDetail.Controls.Add(Me.Panel10)
        Me.pnlPrecardDetail.Location = New System.Drawing.Point(412, 77)
        Me.pnlPrecardDetail.Name = "pnlPrecardDetail"
        Me.pnlPrecardDetail.Size = New System.Drawing.Size(200, 138)
        Me.pnlPrecardDetail.TabIndex = 35
        Me.pnlPrecardDetail.Visible = False
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.LabelControl59)
        Me.Panel7.Controls.Add(Me.LabelControl60)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(3, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(195, 28)
        Me.Panel7.TabIndex = 0
        '
        'LabelControl59
        '
        Me.LabelControl59.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl59.Appearance.Options.UseFont = True
        Me.LabelControl59.Location = New System.Drawing.Point(124, 3)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl59.TabIndex = 28
        Me.LabelControl59.Text = "0"
        '
        'LabelControl60
        '
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl60.Appearance.Options.UseFont = True
        Me.LabelControl60.Location = New System.Drawing.Point(3, 4)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl60.TabIndex = 27
        Me.LabelControl60.Text = "Amount"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.TextEdit6)
        Me.Panel9.Controls.Add(Me.LabelControl62)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(3, 37)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(196, 28)
        Me.Panel9.TabIndex = 2
        '
        'TextEdit6
        '
        Me.TextEdit6.Location = New System.Drawing.Point(60, 4)
        Me.TextEdit6.MenuManager = Me.BarManager3
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Mask.EditMask = "d"
        Me.TextEdit6.Size = New System.Drawing.Size(126, 20)
        Me.TextEdit6.TabIndex = 0
        '
        'LabelControl62
        '
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl62.Appearance.Options.UseFont = True
        Me.LabelControl62.Location = New System.Drawing.Point(3, 5)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl62.TabIndex = 6
        Me.LabelControl62.Text = "Card No"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.LabelControl63)
        Me.Panel10.Controls.Add(Me.TextEdit7)
        Me.Panel10.Controls.Add(Me.SimpleButton31)
        Me.Panel10.Controls.Add(Me.SimpleButton34)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(3, 71)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(194, 65)
        Me.Panel10.TabIndex = 31
        '
        'LabelControl63
        '
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl63.Appearance.Options.UseFont = True
        Me.LabelControl63.Location = New System.Drawing.Point(3, 5)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl63.TabIndex = 7
        Me.LabelControl63.Text = "Amount"
        '
        'TextEdit7
        '
        Me.TextEdit7.Location = New System.Drawing.Point(60, 4)
        Me.TextEdit7.MenuManager = Me.BarManager3
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.EditFormat.FormatString = "N2"
        Me.TextEdit7.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextEdit7.Properties.Mask.EditMask = "N2"
        Me.TextEdit7.Size = New System.Drawing.Size(126, 20)
        Me.TextEdit7.TabIndex = 0
        '
        'SimpleButton31
        '
        Me.SimpleButton31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton31.Appearance.Options.UseFont = True
        Me.SimpleButton31.Location = New System.Drawing.Point(9, 30)
        Me.SimpleButton31.Name = "SimpleButton31"
        Me.SimpleButton31.Size = New System.Drawing.Size(73, 28)
        Me.SimpleButton31.TabIndex = 1
        Me.SimpleButton31.Text = "Close"
        '
        'SimpleButton34
        '
        Me.SimpleButton34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton34.Appearance.Options.UseFont = True
        Me.SimpleButton34.Location = New System.Drawing.Point(87, 30)
        Me.SimpleButton34.Name = "SimpleButton34"
        Me.SimpleButton34.Size = New System.Drawing.Size(73, 28)
        Me.SimpleButton34.TabIndex = 2
        Me.SimpleButton34.Text = "Ok"
        '
        'SimpleButton30
        '
        Me.SimpleButton30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton30.Appearance.Options.UseFont = True
        Me.SimpleButton30.Location = New System.Drawing.Point(13, 315)
        Me.SimpleButton30.Name = "SimpleButton30"
        Me.SimpleButton30.Size = New System.Drawing.Size(113, 22)
        Me.SimpleButton30.TabIndex = 34
        Me.SimpleButton30.Text = "Pre card"
        '
        'btn_GiftCard
        '
        Me.btn_GiftCard.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_GiftCard.Appearance.Options.UseFont = True
        Me.btn_GiftCard.Location = New System.Drawing.Point(13, 210)
        Me.btn_GiftCard.Name = "btn_GiftCard"
        Me.btn_GiftCard.Size = New System.Drawing.Size(113, 32)
        Me.btn_GiftCard.TabIndex = 33
        Me.btn_GiftCard.Text = "Gift Card"
        '
        'PnlDetail
        '
        Me.PnlDetail.Controls.Add(Me.Panel3)
        Me.PnlDetail.Controls.Add(Me.Panel4)
        Me.PnlDetail.Controls.Add(Me.Panel5)
        Me.PnlDetail.Controls.Add(Me.Panel6)
        Me.PnlDetail.Location = New System.Drawing.Point(413, 76)
        Me.PnlDetail.Name = "PnlDetail"
        Me.PnlDetail.Size = New System.Drawing.Size(200, 173)
        Me.PnlDetail.TabIndex = 32
        Me.PnlDetail.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblGiftPoint)
        Me.Panel3.Controls.Add(Me.lbltype)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(195, 28)
        Me.Panel3.TabIndex = 0
        '
        'lblGiftPoint
        '
        Me.lblGiftPoint.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGiftPoint.Appearance.Options.UseFont = True
        Me.lblGiftPoint.Location = New System.Drawing.Point(124, 3)
        Me.lblGiftPoint.Name = "lblGiftPoint"
        Me.lblGiftPoint.Size = New System.Drawing.Size(8, 16)
        Me.lblGiftPoint.TabIndex = 28
        Me.lblGiftPoint.Text = "0"
        Me.lblGiftPoint.Visible = False
        '
        'lbltype
        '
        Me.lbltype.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltype.Appearance.Options.UseFont = True
        Me.lbltype.Location = New System.Drawing.Point(3, 4)
        Me.lbltype.Name = "lbltype"
        Me.lbltype.Size = New System.Drawing.Size(51, 16)
        Me.lbltype.TabIndex = 27
        Me.lbltype.Text = "Amount"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.CmbWallet)
        Me.Panel4.Controls.Add(Me.lblDetail)
        Me.Panel4.Controls.Add(Me.cmbBank)
        Me.Panel4.Controls.Add(Me.txtDetail)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(3, 37)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(196, 28)
        Me.Panel4.TabIndex = 1
        '
        'CmbWallet
        '
        Me.CmbWallet.Location = New System.Drawing.Point(60, 3)
        Me.CmbWallet.Name = "CmbWallet"
        Me.CmbWallet.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbWallet.Properties.Appearance.Options.UseFont = True
        Me.CmbWallet.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.CmbWallet.Size = New System.Drawing.Size(126, 22)
        Me.CmbWallet.TabIndex = 0
        '
        'lblDetail
        '
        Me.lblDetail.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDetail.Appearance.Options.UseFont = True
        Me.lblDetail.Location = New System.Drawing.Point(3, 5)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(37, 16)
        Me.lblDetail.TabIndex = 5
        Me.lblDetail.Text = "Detail"
        '
        'cmbBank
        '
        Me.cmbBank.Location = New System.Drawing.Point(60, 3)
        Me.cmbBank.Name = "cmbBank"
        Me.cmbBank.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBank.Properties.Appearance.Options.UseFont = True
        Me.cmbBank.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.cmbBank.Size = New System.Drawing.Size(108, 22)
        Me.cmbBank.TabIndex = 1
        '
        'txtDetail
        '
        Me.txtDetail.Location = New System.Drawing.Point(60, 3)
        Me.txtDetail.MenuManager = Me.BarManager3
        Me.txtDetail.Name = "txtDetail"
        Me.txtDetail.Size = New System.Drawing.Size(108, 20)
        Me.txtDetail.TabIndex = 2
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.txtTraID)
        Me.Panel5.Controls.Add(Me.lblTraID)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(3, 71)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(196, 28)
        Me.Panel5.TabIndex = 2
        '
        'txtTraID
        '
        Me.txtTraID.Location = New System.Drawing.Point(60, 4)
        Me.txtTraID.MenuManager = Me.BarManager3
        Me.txtTraID.Name = "txtTraID"
        Me.txtTraID.Properties.Mask.EditMask = "d"
        Me.txtTraID.Size = New System.Drawing.Size(126, 20)
        Me.txtTraID.TabIndex = 0
        '
        'lblTraID
        '
        Me.lblTraID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTraID.Appearance.Options.UseFont = True
        Me.lblTraID.Location = New System.Drawing.Point(3, 5)
        Me.lblTraID.Name = "lblTraID"
        Me.lblTraID.Size = New System.Drawing.Size(43, 16)
        Me.lblTraID.TabIndex = 6
        Me.lblTraID.Text = "Tra. ID"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.lblAmt)
        Me.Panel6.Controls.Add(Me.txtAmount)
        Me.Panel6.Controls.Add(Me.SimpleButton16)
        Me.Panel6.Controls.Add(Me.btn_ok)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(3, 105)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(194, 65)
        Me.Panel6.TabIndex = 31
        '
        'lblAmt
        '
        Me.lblAmt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmt.Appearance.Options.UseFont = True
        Me.lblAmt.Location = New System.Drawing.Point(3, 5)
        Me.lblAmt.Name = "lblAmt"
        Me.lblAmt.Size = New System.Drawing.Size(51, 16)
        Me.lblAmt.TabIndex = 7
        Me.lblAmt.Text = "Amount"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(60, 4)
        Me.txtAmount.MenuManager = Me.BarManager3
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Properties.EditFormat.FormatString = "N2"
        Me.txtAmount.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAmount.Properties.Mask.EditMask = "N2"
        Me.txtAmount.Size = New System.Drawing.Size(126, 20)
        Me.txtAmount.TabIndex = 0
        '
        'SimpleButton16
        '
        Me.SimpleButton16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton16.Appearance.Options.UseFont = True
        Me.SimpleButton16.Location = New System.Drawing.Point(9, 30)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Size = New System.Drawing.Size(73, 28)
        Me.SimpleButton16.TabIndex = 1
        Me.SimpleButton16.Text = "Close"
        '
        'btn_ok
        '
        Me.btn_ok.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ok.Appearance.Options.UseFont = True
        Me.btn_ok.Location = New System.Drawing.Point(87, 30)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(73, 28)
        Me.btn_ok.TabIndex = 2
        Me.btn_ok.Text = "Ok"
        '
        'GridControl4
        '
        Me.GridControl4.Location = New System.Drawing.Point(134, 37)
        Me.GridControl4.MainView = Me.GridView6
        Me.GridControl4.MenuManager = Me.BarManager3
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RBtnDelete})
        Me.GridControl4.Size = New System.Drawing.Size(785, 274)
        Me.GridControl4.TabIndex = 28
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'GridView6
        '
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
        '
        'Col_Type
        '
        Me.Col_Type.Caption = "Type"
        Me.Col_Type.FieldName = "PayType"
        Me.Col_Type.Name = "Col_Type"
        Me.Col_Type.OptionsColumn.AllowEdit = False
        Me.Col_Type.OptionsColumn.AllowFocus = False
        Me.Col_Type.Visible = True
        Me.Col_Type.VisibleIndex = 0
        '
        'Col_Detail
        '
        Me.Col_Detail.Caption = "Detail"
        Me.Col_Detail.FieldName = "Detail"
        Me.Col_Detail.Name = "Col_Detail"
        Me.Col_Detail.OptionsColumn.AllowEdit = False
        Me.Col_Detail.OptionsColumn.AllowFocus = False
        Me.Col_Detail.Visible = True
        Me.Col_Detail.VisibleIndex = 1
        '
        'Col_T_ID
        '
        Me.Col_T_ID.Caption = "Tra. ID"
        Me.Col_T_ID.FieldName = "Tra_ID"
        Me.Col_T_ID.Name = "Col_T_ID"
        Me.Col_T_ID.OptionsColumn.AllowEdit = False
        Me.Col_T_ID.OptionsColumn.AllowFocus = False
        Me.Col_T_ID.Visible = True
        Me.Col_T_ID.VisibleIndex = 2
        '
        'Col_Amount
        '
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
        '
        'Col_User_ID
        '
        Me.Col_User_ID.Caption = "User_ID"
        Me.Col_User_ID.FieldName = "User_ID"
        Me.Col_User_ID.Name = "Col_User_ID"
        Me.Col_User_ID.OptionsColumn.AllowEdit = False
        Me.Col_User_ID.OptionsColumn.AllowFocus = False
        '
        'Col_Company_Code
        '
        Me.Col_Company_Code.Caption = "Company_Code"
        Me.Col_Company_Code.FieldName = "Company_Code"
        Me.Col_Company_Code.Name = "Col_Company_Code"
        Me.Col_Company_Code.OptionsColumn.AllowEdit = False
        Me.Col_Company_Code.OptionsColumn.AllowFocus = False
        '
        'GridColumn18
        '
        Me.GridColumn18.ColumnEdit = Me.RBtnDelete
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 4
        '
        'RBtnDelete
        '
        Me.RBtnDelete.AutoHeight = False
        Me.RBtnDelete.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.DeleteItem, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.RBtnDelete.Name = "RBtnDelete"
        Me.RBtnDelete.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'btn_Close
        '
        Me.btn_Close.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Close.Appearance.Options.UseFont = True
        Me.btn_Close.Location = New System.Drawing.Point(702, 315)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(106, 27)
        Me.btn_Close.TabIndex = 8
        Me.btn_Close.Text = "Close"
        '
        'SimpleButton15
        '
        Me.SimpleButton15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton15.Appearance.Options.UseFont = True
        Me.SimpleButton15.Enabled = False
        Me.SimpleButton15.Location = New System.Drawing.Point(815, 315)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Size = New System.Drawing.Size(106, 27)
        Me.SimpleButton15.TabIndex = 9
        Me.SimpleButton15.Text = "Submit"
        '
        'btn_LAYOFF
        '
        Me.btn_LAYOFF.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LAYOFF.Appearance.Options.UseFont = True
        Me.btn_LAYOFF.Location = New System.Drawing.Point(13, 280)
        Me.btn_LAYOFF.Name = "btn_LAYOFF"
        Me.btn_LAYOFF.Size = New System.Drawing.Size(113, 32)
        Me.btn_LAYOFF.TabIndex = 7
        Me.btn_LAYOFF.Text = "Lay OFF"
        '
        'btn_OnAC
        '
        Me.btn_OnAC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OnAC.Appearance.Options.UseFont = True
        Me.btn_OnAC.Location = New System.Drawing.Point(13, 245)
        Me.btn_OnAC.Name = "btn_OnAC"
        Me.btn_OnAC.Size = New System.Drawing.Size(113, 32)
        Me.btn_OnAC.TabIndex = 6
        Me.btn_OnAC.Text = "ON A/C"
        '
        'btn_DebitCard
        '
        Me.btn_DebitCard.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_DebitCard.Appearance.Options.UseFont = True
        Me.btn_DebitCard.Location = New System.Drawing.Point(13, 175)
        Me.btn_DebitCard.Name = "btn_DebitCard"
        Me.btn_DebitCard.Size = New System.Drawing.Size(113, 32)
        Me.btn_DebitCard.TabIndex = 5
        Me.btn_DebitCard.Text = "Debit Card"
        '
        'Btn_Wallet
        '
        Me.Btn_Wallet.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Wallet.Appearance.Options.UseFont = True
        Me.Btn_Wallet.Location = New System.Drawing.Point(13, 105)
        Me.Btn_Wallet.Name = "Btn_Wallet"
        Me.Btn_Wallet.Size = New System.Drawing.Size(113, 32)
        Me.Btn_Wallet.TabIndex = 3
        Me.Btn_Wallet.Text = "Wallet"
        '
        'btn_CreditCard
        '
        Me.btn_CreditCard.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_CreditCard.Appearance.Options.UseFont = True
        Me.btn_CreditCard.Location = New System.Drawing.Point(13, 140)
        Me.btn_CreditCard.Name = "btn_CreditCard"
        Me.btn_CreditCard.Size = New System.Drawing.Size(113, 32)
        Me.btn_CreditCard.TabIndex = 4
        Me.btn_CreditCard.Text = "Credit Card"
        '
        'btn_Cash
        '
        Me.btn_Cash.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cash.Appearance.Options.UseFont = True
        Me.btn_Cash.Location = New System.Drawing.Point(13, 35)
        Me.btn_Cash.Name = "btn_Cash"
        Me.btn_Cash.Size = New System.Drawing.Size(113, 32)
        Me.btn_Cash.TabIndex = 1
        Me.btn_Cash.Text = "Cash"
        '
        'btn_Cheque
        '
        Me.btn_Cheque.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cheque.Appearance.Options.UseFont = True
        Me.btn_Cheque.Location = New System.Drawing.Point(13, 70)
        Me.btn_Cheque.Name = "btn_Cheque"
        Me.btn_Cheque.Size = New System.Drawing.Size(113, 32)
        Me.btn_Cheque.TabIndex = 2
        Me.btn_Cheque.Text = "Cheque"
        '
        'lblDiscount
        '
        Me.lblDiscount.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblDiscount.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblDiscount.Appearance.Options.UseFont = True
        Me.lblDiscount.Appearance.Options.UseForeColor = True
        Me.lblDiscount.Location = New System.Drawing.Point(134, 15)
        Me.lblDiscount.Name = "lblDiscount"
        Me.lblDiscount.Size = New System.Drawing.Size(28, 16)
        Me.lblDiscount.TabIndex = 1
        Me.lblDiscount.Text = "0.00"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(17, 15)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(57, 16)
        Me.LabelControl14.TabIndex = 0
        Me.LabelControl14.Text = "DisCount"
        '
        'PnlStaffManage
        '
        Me.PnlStaffManage.Controls.Add(Me.txtPassword)
        Me.PnlStaffManage.Controls.Add(Me.SimpleButton19)
        Me.PnlStaffManage.Controls.Add(Me.LabelControl17)
        Me.PnlStaffManage.Controls.Add(Me.TextEdit4)
        Me.PnlStaffManage.Controls.Add(Me.SimpleButton18)
        Me.PnlStaffManage.Controls.Add(Me.ComboBoxEdit2)
        Me.PnlStaffManage.Controls.Add(Me.LabelControl16)
        Me.PnlStaffManage.Controls.Add(Me.TextEdit3)
        Me.PnlStaffManage.Controls.Add(Me.ComboBoxEdit1)
        Me.PnlStaffManage.Controls.Add(Me.LabelControl15)
        Me.PnlStaffManage.Location = New System.Drawing.Point(960, 438)
        Me.PnlStaffManage.Name = "PnlStaffManage"
        Me.PnlStaffManage.Size = New System.Drawing.Size(247, 119)
        Me.PnlStaffManage.TabIndex = 43
        Me.PnlStaffManage.Visible = False
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(185, 8)
        Me.txtPassword.MenuManager = Me.BarManager3
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.txtPassword.Properties.Appearance.Options.UseBackColor = True
        Me.txtPassword.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPassword.Size = New System.Drawing.Size(37, 20)
        Me.txtPassword.TabIndex = 42
        '
        'frmPOSMain
        '
        CType(Me.ChkDuplicatePrint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkPayOption.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkDirectPrint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepUnPark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnlPaymentOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlPaymentOption.ResumeLayout(False)
        Me.pnlPrecardDetail.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        CType(Me.LabelControl59.Appearance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelControl60.Appearance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelControl62.Appearance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        CType(Me.LabelControl63.Appearance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlDetail.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.lblGiftPoint.Appearance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbltype.Appearance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.CmbWallet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDetail.Appearance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.txtTraID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTraID.Appearance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.lblAmt.Appearance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RBtnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlStaffManage.ResumeLayout(False)
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
