Partial Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.txtPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(58, 18)
        Me.txtPassword.TabIndex = 13
        Me.txtPassword.TabStop = False
        Me.SimpleButton19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton19.Appearance.Options.UseFont = True
        Me.SimpleButton19.Location = New System.Drawing.Point(151, 83)
        Me.SimpleButton19.Name = "SimpleButton19"
        Me.SimpleButton19.Size = New System.Drawing.Size(74, 27)
        Me.SimpleButton19.TabIndex = 12
        Me.SimpleButton19.Text = "Close"
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(11, 60)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl17.TabIndex = 11
        Me.LabelControl17.Text = "Remark"
        Me.TextEdit4.Location = New System.Drawing.Point(71, 58)
        Me.TextEdit4.MenuManager = Me.BarManager3
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.EditFormat.FormatString = "N2"
        Me.TextEdit4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextEdit4.Properties.Mask.EditMask = "N2"
        Me.TextEdit4.Size = New System.Drawing.Size(162, 20)
        Me.TextEdit4.TabIndex = 3
        Me.SimpleButton18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton18.Appearance.Options.UseFont = True
        Me.SimpleButton18.Location = New System.Drawing.Point(71, 83)
        Me.SimpleButton18.Name = "SimpleButton18"
        Me.SimpleButton18.Size = New System.Drawing.Size(74, 27)
        Me.SimpleButton18.TabIndex = 4
        Me.SimpleButton18.Text = "Submit"
        Me.ComboBoxEdit2.EditValue = "CR"
        Me.ComboBoxEdit2.Location = New System.Drawing.Point(185, 33)
        Me.ComboBoxEdit2.Name = "ComboBoxEdit2"
        Me.ComboBoxEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ComboBoxEdit2.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit2.Properties.Items.AddRange(New Object() {"CR", "DR"})
        Me.ComboBoxEdit2.Size = New System.Drawing.Size(50, 20)
        Me.ComboBoxEdit2.TabIndex = 2
        Me.ComboBoxEdit2.Visible = False
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(11, 35)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl16.TabIndex = 9
        Me.LabelControl16.Text = "Amount"
        Me.TextEdit3.Location = New System.Drawing.Point(71, 33)
        Me.TextEdit3.MenuManager = Me.BarManager3
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.EditFormat.FormatString = "N2"
        Me.TextEdit3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextEdit3.Properties.Mask.EditMask = "N2"
        Me.TextEdit3.Size = New System.Drawing.Size(108, 20)
        Me.TextEdit3.TabIndex = 1
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(71, 9)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ComboBoxEdit1.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {"WithDraw", "Deposit", "Adjust", "Cash Purchase", "Cash Expense"})
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(108, 20)
        Me.ComboBoxEdit1.TabIndex = 0
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(11, 11)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(31, 16)
        Me.LabelControl15.TabIndex = 7
        Me.LabelControl15.Text = "Type"
        Me.PanelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl6.Controls.Add(Me.SimpleButton21)
        Me.PanelControl6.Controls.Add(Me.LabelControl39)
        Me.PanelControl6.Controls.Add(Me.LabelControl40)
        Me.PanelControl6.Controls.Add(Me.LabelControl41)
        Me.PanelControl6.Controls.Add(Me.LabelControl42)
        Me.PanelControl6.Controls.Add(Me.LabelControl43)
        Me.PanelControl6.Controls.Add(Me.LabelControl44)
        Me.PanelControl6.Controls.Add(Me.LabelControl33)
        Me.PanelControl6.Controls.Add(Me.LabelControl34)
        Me.PanelControl6.Controls.Add(Me.LabelControl35)
        Me.PanelControl6.Controls.Add(Me.LabelControl36)
        Me.PanelControl6.Controls.Add(Me.LabelControl37)
        Me.PanelControl6.Controls.Add(Me.LabelControl38)
        Me.PanelControl6.Controls.Add(Me.LabelControl27)
        Me.PanelControl6.Controls.Add(Me.LabelControl28)
        Me.PanelControl6.Controls.Add(Me.LabelControl29)
        Me.PanelControl6.Controls.Add(Me.LabelControl30)
        Me.PanelControl6.Controls.Add(Me.LabelControl31)
        Me.PanelControl6.Controls.Add(Me.LabelControl32)
        Me.PanelControl6.Controls.Add(Me.LabelControl26)
        Me.PanelControl6.Controls.Add(Me.LabelControl25)
        Me.PanelControl6.Controls.Add(Me.LabelControl24)
        Me.PanelControl6.Controls.Add(Me.LabelControl23)
        Me.PanelControl6.Controls.Add(Me.LabelControl22)
        Me.PanelControl6.Controls.Add(Me.LabelControl21)
        Me.PanelControl6.Location = New System.Drawing.Point(498, 206)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(302, 189)
        Me.PanelControl6.TabIndex = 12
        Me.PanelControl6.Visible = False
        Me.SimpleButton21.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton21.Appearance.Options.UseFont = True
        Me.SimpleButton21.Location = New System.Drawing.Point(260, 3)
        Me.SimpleButton21.Name = "SimpleButton21"
        Me.SimpleButton21.Size = New System.Drawing.Size(39, 23)
        Me.SimpleButton21.TabIndex = 24
        Me.SimpleButton21.Text = "Close"
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl39.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Appearance.Options.UseForeColor = True
        Me.LabelControl39.Location = New System.Drawing.Point(175, 58)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(30, 14)
        Me.LabelControl39.TabIndex = 23
        Me.LabelControl39.Text = "Clear"
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl40.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl40.Appearance.Options.UseFont = True
        Me.LabelControl40.Appearance.Options.UseForeColor = True
        Me.LabelControl40.Location = New System.Drawing.Point(175, 78)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(26, 14)
        Me.LabelControl40.TabIndex = 22
        Me.LabelControl40.Text = "New"
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl41.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl41.Appearance.Options.UseFont = True
        Me.LabelControl41.Appearance.Options.UseForeColor = True
        Me.LabelControl41.Location = New System.Drawing.Point(236, 78)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(22, 14)
        Me.LabelControl41.TabIndex = 21
        Me.LabelControl41.Text = "F12"
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl42.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl42.Appearance.Options.UseFont = True
        Me.LabelControl42.Appearance.Options.UseForeColor = True
        Me.LabelControl42.Location = New System.Drawing.Point(236, 58)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(22, 14)
        Me.LabelControl42.TabIndex = 20
        Me.LabelControl42.Text = "F11"
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl43.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl43.Appearance.Options.UseFont = True
        Me.LabelControl43.Appearance.Options.UseForeColor = True
        Me.LabelControl43.Location = New System.Drawing.Point(236, 38)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(22, 14)
        Me.LabelControl43.TabIndex = 19
        Me.LabelControl43.Text = "F10"
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl44.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl44.Appearance.Options.UseFont = True
        Me.LabelControl44.Appearance.Options.UseForeColor = True
        Me.LabelControl44.Location = New System.Drawing.Point(236, 18)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl44.TabIndex = 18
        Me.LabelControl44.Text = "F9"
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Appearance.Options.UseForeColor = True
        Me.LabelControl33.Location = New System.Drawing.Point(175, 38)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(54, 14)
        Me.LabelControl33.TabIndex = 17
        Me.LabelControl33.Text = "Discount"
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseForeColor = True
        Me.LabelControl34.Location = New System.Drawing.Point(175, 18)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(38, 14)
        Me.LabelControl34.TabIndex = 16
        Me.LabelControl34.Text = "Visible"
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Appearance.Options.UseForeColor = True
        Me.LabelControl35.Location = New System.Drawing.Point(144, 158)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl35.TabIndex = 15
        Me.LabelControl35.Text = "F8"
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Appearance.Options.UseForeColor = True
        Me.LabelControl36.Location = New System.Drawing.Point(144, 138)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl36.TabIndex = 14
        Me.LabelControl36.Text = "F7"
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl37.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Appearance.Options.UseForeColor = True
        Me.LabelControl37.Location = New System.Drawing.Point(19, 158)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(119, 14)
        Me.LabelControl37.TabIndex = 13
        Me.LabelControl37.Text = "Go To Management"
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Appearance.Options.UseForeColor = True
        Me.LabelControl38.Location = New System.Drawing.Point(19, 138)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(46, 14)
        Me.LabelControl38.TabIndex = 12
        Me.LabelControl38.Text = "Receipt"
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseForeColor = True
        Me.LabelControl27.Location = New System.Drawing.Point(144, 118)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl27.TabIndex = 11
        Me.LabelControl27.Text = "F6"
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseForeColor = True
        Me.LabelControl28.Location = New System.Drawing.Point(144, 98)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl28.TabIndex = 10
        Me.LabelControl28.Text = "F5"
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseForeColor = True
        Me.LabelControl29.Location = New System.Drawing.Point(144, 78)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl29.TabIndex = 9
        Me.LabelControl29.Text = "F4"
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseForeColor = True
        Me.LabelControl30.Location = New System.Drawing.Point(144, 58)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl30.TabIndex = 8
        Me.LabelControl30.Text = "F3"
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseForeColor = True
        Me.LabelControl31.Location = New System.Drawing.Point(144, 38)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl31.TabIndex = 7
        Me.LabelControl31.Text = "F2"
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseForeColor = True
        Me.LabelControl32.Location = New System.Drawing.Point(144, 18)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl32.TabIndex = 6
        Me.LabelControl32.Text = "F1"
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseForeColor = True
        Me.LabelControl26.Location = New System.Drawing.Point(19, 118)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(83, 14)
        Me.LabelControl26.TabIndex = 5
        Me.LabelControl26.Text = "Staff Manage"
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.Location = New System.Drawing.Point(19, 98)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(43, 14)
        Me.LabelControl25.TabIndex = 4
        Me.LabelControl25.Text = "Report"
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseForeColor = True
        Me.LabelControl24.Location = New System.Drawing.Point(19, 78)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(75, 14)
        Me.LabelControl24.TabIndex = 3
        Me.LabelControl24.Text = "Park Invoice"
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseForeColor = True
        Me.LabelControl23.Location = New System.Drawing.Point(19, 58)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl23.TabIndex = 2
        Me.LabelControl23.Text = "Park"
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Location = New System.Drawing.Point(19, 38)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(89, 14)
        Me.LabelControl22.TabIndex = 1
        Me.LabelControl22.Text = "BarCode Focus"
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.Location = New System.Drawing.Point(19, 18)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(66, 14)
        Me.LabelControl21.TabIndex = 0
        Me.LabelControl21.Text = "Take Order"
        Me.Master_CategoryTableAdapter.ClearBeforeFill = True
        Me.SalesMan_MasterTableAdapter.ClearBeforeFill = True
        Me.PnlDueAmount.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PnlDueAmount.Controls.Add(Me.txtTAmout)
        Me.PnlDueAmount.Controls.Add(Me.txtCashAmount1)
        Me.PnlDueAmount.Controls.Add(Me.txtChangeAmount1)
        Me.PnlDueAmount.Controls.Add(Me.LabelControl53)
        Me.PnlDueAmount.Controls.Add(Me.LabelControl52)
        Me.PnlDueAmount.Controls.Add(Me.LabelControl51)
        Me.PnlDueAmount.Controls.Add(Me.SimpleButton22)
        Me.PnlDueAmount.Controls.Add(Me.LabelControl50)
        Me.PnlDueAmount.Controls.Add(Me.SimpleButton26)
        Me.PnlDueAmount.Location = New System.Drawing.Point(167, 108)
        Me.PnlDueAmount.Name = "PnlDueAmount"
        Me.PnlDueAmount.Size = New System.Drawing.Size(321, 227)
        Me.PnlDueAmount.TabIndex = 0
        Me.PnlDueAmount.Visible = False
        Me.txtTAmout.Location = New System.Drawing.Point(162, 60)
        Me.txtTAmout.MenuManager = Me.BarManager3
        Me.txtTAmout.Name = "txtTAmout"
        Me.txtTAmout.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTAmout.Properties.Appearance.Options.UseFont = True
        Me.txtTAmout.Properties.EditFormat.FormatString = "N2"
        Me.txtTAmout.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTAmout.Properties.Mask.EditMask = "N2"
        Me.txtTAmout.Properties.ReadOnly = True
        Me.txtTAmout.Size = New System.Drawing.Size(131, 24)
        Me.txtTAmout.TabIndex = 0
        Me.txtCashAmount1.Location = New System.Drawing.Point(162, 92)
        Me.txtCashAmount1.MenuManager = Me.BarManager3
        Me.txtCashAmount1.Name = "txtCashAmount1"
        Me.txtCashAmount1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashAmount1.Properties.Appearance.Options.UseFont = True
        Me.txtCashAmount1.Properties.EditFormat.FormatString = "N2"
        Me.txtCashAmount1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCashAmount1.Properties.Mask.EditMask = "N2"
        Me.txtCashAmount1.Size = New System.Drawing.Size(131, 24)
        Me.txtCashAmount1.TabIndex = 1
        Me.txtChangeAmount1.Location = New System.Drawing.Point(162, 125)
        Me.txtChangeAmount1.MenuManager = Me.BarManager3
        Me.txtChangeAmount1.Name = "txtChangeAmount1"
        Me.txtChangeAmount1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChangeAmount1.Properties.Appearance.Options.UseFont = True
        Me.txtChangeAmount1.Properties.EditFormat.FormatString = "N2"
        Me.txtChangeAmount1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtChangeAmount1.Properties.Mask.EditMask = "N2"
        Me.txtChangeAmount1.Properties.ReadOnly = True
        Me.txtChangeAmount1.Size = New System.Drawing.Size(131, 24)
        Me.txtChangeAmount1.TabIndex = 2
        Me.LabelControl53.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl53.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl53.Appearance.Options.UseFont = True
        Me.LabelControl53.Appearance.Options.UseForeColor = True
        Me.LabelControl53.Location = New System.Drawing.Point(49, 128)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(58, 18)
        Me.LabelControl53.TabIndex = 61
        Me.LabelControl53.Text = "Change"
        Me.LabelControl52.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl52.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl52.Appearance.Options.UseFont = True
        Me.LabelControl52.Appearance.Options.UseForeColor = True
        Me.LabelControl52.Location = New System.Drawing.Point(49, 95)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(39, 18)
        Me.LabelControl52.TabIndex = 60
        Me.LabelControl52.Text = "Cash"
        Me.LabelControl51.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl51.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl51.Appearance.Options.UseFont = True
        Me.LabelControl51.Appearance.Options.UseForeColor = True
        Me.LabelControl51.Location = New System.Drawing.Point(49, 63)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(101, 18)
        Me.LabelControl51.TabIndex = 59
        Me.LabelControl51.Text = "Total Amount"
        Me.SimpleButton22.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton22.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton22.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton22.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton22.Appearance.Options.UseBackColor = True
        Me.SimpleButton22.Appearance.Options.UseBorderColor = True
        Me.SimpleButton22.Appearance.Options.UseFont = True
        Me.SimpleButton22.Appearance.Options.UseForeColor = True
        Me.SimpleButton22.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton22.Location = New System.Drawing.Point(76, 170)
        Me.SimpleButton22.Name = "SimpleButton22"
        Me.SimpleButton22.Size = New System.Drawing.Size(66, 29)
        Me.SimpleButton22.TabIndex = 3
        Me.SimpleButton22.Text = "Ok"
        Me.LabelControl50.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl50.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl50.Appearance.Options.UseFont = True
        Me.LabelControl50.Appearance.Options.UseForeColor = True
        Me.LabelControl50.Location = New System.Drawing.Point(14, 17)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(147, 21)
        Me.LabelControl50.TabIndex = 57
        Me.LabelControl50.Text = "Due Amount Detail"
        Me.SimpleButton26.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton26.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton26.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton26.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton26.Appearance.Options.UseBackColor = True
        Me.SimpleButton26.Appearance.Options.UseBorderColor = True
        Me.SimpleButton26.Appearance.Options.UseFont = True
        Me.SimpleButton26.Appearance.Options.UseForeColor = True
        Me.SimpleButton26.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton26.Location = New System.Drawing.Point(148, 170)
        Me.SimpleButton26.Name = "SimpleButton26"
        Me.SimpleButton26.Size = New System.Drawing.Size(66, 29)
        Me.SimpleButton26.TabIndex = 4
        Me.SimpleButton26.Text = "Close"
        Me.Pnlwebcam.AutoSize = True
        Me.Pnlwebcam.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Pnlwebcam.Controls.Add(Me.PanelControl7)
        Me.Pnlwebcam.Controls.Add(Me.PanelControl8)
        Me.Pnlwebcam.Location = New System.Drawing.Point(156, 115)
        Me.Pnlwebcam.Name = "Pnlwebcam"
        Me.Pnlwebcam.Size = New System.Drawing.Size(746, 332)
        Me.Pnlwebcam.TabIndex = 62
        Me.Pnlwebcam.Visible = False
        Me.PanelControl7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PanelControl7.Appearance.Options.UseBackColor = True
        Me.PanelControl7.Controls.Add(Me.pictureBox1)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl7.Location = New System.Drawing.Point(0, 111)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(746, 221)
        Me.PanelControl7.TabIndex = 40
        Me.pictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(739, 224)
        Me.pictureBox1.TabIndex = 35
        Me.pictureBox1.TabStop = False
        Me.PanelControl8.Controls.Add(Me.LabelControl57)
        Me.PanelControl8.Controls.Add(Me.ComboBoxEdit4)
        Me.PanelControl8.Controls.Add(Me.LabelControl58)
        Me.PanelControl8.Controls.Add(Me.ComboBoxEdit3)
        Me.PanelControl8.Controls.Add(Me.lblHieght)
        Me.PanelControl8.Controls.Add(Me.ChkDeleteUploadFile)
        Me.PanelControl8.Controls.Add(Me.lblWidth)
        Me.PanelControl8.Controls.Add(Me.CheckEdit2)
        Me.PanelControl8.Controls.Add(Me.SimpleButton28)
        Me.PanelControl8.Controls.Add(Me.SimpleButton25)
        Me.PanelControl8.Controls.Add(Me.SimpleButton29)
        Me.PanelControl8.Controls.Add(Me.SimpleButton24)
        Me.PanelControl8.Controls.Add(Me.SimpleButton23)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(746, 111)
        Me.PanelControl8.TabIndex = 41
        Me.LabelControl57.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl57.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.LabelControl57.Appearance.Options.UseFont = True
        Me.LabelControl57.Appearance.Options.UseForeColor = True
        Me.LabelControl57.Location = New System.Drawing.Point(618, 65)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(42, 17)
        Me.LabelControl57.TabIndex = 44
        Me.LabelControl57.Text = "Hieght"
        Me.ComboBoxEdit4.Location = New System.Drawing.Point(123, 49)
        Me.ComboBoxEdit4.MenuManager = Me.BarManager3
        Me.ComboBoxEdit4.Name = "ComboBoxEdit4"
        Me.ComboBoxEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit4.Size = New System.Drawing.Size(492, 20)
        Me.ComboBoxEdit4.TabIndex = 35
        Me.ComboBoxEdit4.Visible = False
        Me.LabelControl58.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl58.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.LabelControl58.Appearance.Options.UseFont = True
        Me.LabelControl58.Appearance.Options.UseForeColor = True
        Me.LabelControl58.Location = New System.Drawing.Point(618, 46)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(38, 17)
        Me.LabelControl58.TabIndex = 43
        Me.LabelControl58.Text = "Width"
        Me.ComboBoxEdit3.Location = New System.Drawing.Point(123, 20)
        Me.ComboBoxEdit3.MenuManager = Me.BarManager3
        Me.ComboBoxEdit3.Name = "ComboBoxEdit3"
        Me.ComboBoxEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit3.Size = New System.Drawing.Size(210, 20)
        Me.ComboBoxEdit3.TabIndex = 33
        Me.ComboBoxEdit3.Visible = False
        Me.lblHieght.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblHieght.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.lblHieght.Appearance.Options.UseFont = True
        Me.lblHieght.Appearance.Options.UseForeColor = True
        Me.lblHieght.Location = New System.Drawing.Point(669, 65)
        Me.lblHieght.Name = "lblHieght"
        Me.lblHieght.Size = New System.Drawing.Size(42, 17)
        Me.lblHieght.TabIndex = 41
        Me.lblHieght.Text = "Hieght"
        Me.ChkDeleteUploadFile.Location = New System.Drawing.Point(411, 21)
        Me.ChkDeleteUploadFile.MenuManager = Me.BarManager3
        Me.ChkDeleteUploadFile.Name = "ChkDeleteUploadFile"
        Me.ChkDeleteUploadFile.Properties.Caption = "Delete  Image?"
        Me.ChkDeleteUploadFile.Size = New System.Drawing.Size(102, 19)
        Me.ChkDeleteUploadFile.TabIndex = 42
        Me.lblWidth.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblWidth.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.lblWidth.Appearance.Options.UseFont = True
        Me.lblWidth.Appearance.Options.UseForeColor = True
        Me.lblWidth.Location = New System.Drawing.Point(669, 46)
        Me.lblWidth.Name = "lblWidth"
        Me.lblWidth.Size = New System.Drawing.Size(38, 17)
        Me.lblWidth.TabIndex = 40
        Me.lblWidth.Text = "Width"
        Me.CheckEdit2.Location = New System.Drawing.Point(17, 20)
        Me.CheckEdit2.MenuManager = Me.BarManager3
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Caption = "Change Camera"
        Me.CheckEdit2.Size = New System.Drawing.Size(102, 19)
        Me.CheckEdit2.TabIndex = 32
        Me.SimpleButton28.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton28.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton28.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton28.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton28.Appearance.Options.UseBackColor = True
        Me.SimpleButton28.Appearance.Options.UseBorderColor = True
        Me.SimpleButton28.Appearance.Options.UseFont = True
        Me.SimpleButton28.Appearance.Options.UseForeColor = True
        Me.SimpleButton28.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton28.Location = New System.Drawing.Point(458, 73)
        Me.SimpleButton28.Name = "SimpleButton28"
        Me.SimpleButton28.Size = New System.Drawing.Size(108, 29)
        Me.SimpleButton28.TabIndex = 38
        Me.SimpleButton28.Text = "Close"
        Me.SimpleButton25.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton25.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton25.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton25.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton25.Appearance.Options.UseBackColor = True
        Me.SimpleButton25.Appearance.Options.UseBorderColor = True
        Me.SimpleButton25.Appearance.Options.UseFont = True
        Me.SimpleButton25.Appearance.Options.UseForeColor = True
        Me.SimpleButton25.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
    End Sub

End Class
