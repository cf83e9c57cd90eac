<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmdiscountbig
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.ftotal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.fdiscount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.fresult = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.sresult = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.sdiscount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.stotal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.o1 = New DevExpress.XtraEditors.PanelControl()
        Me.o2 = New DevExpress.XtraEditors.PanelControl()
        Me.o3 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ftotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fdiscount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fresult.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sresult.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sdiscount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.o1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.o2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.o3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(12, 13)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(104, 37)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Discount"
        '
        'RadioGroup1
        '
        Me.RadioGroup1.Location = New System.Drawing.Point(12, 47)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.RadioGroup1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 13.25!)
        Me.RadioGroup1.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroup1.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Flat Discount"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Percent"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "MRP")})
        Me.RadioGroup1.Size = New System.Drawing.Size(135, 311)
        Me.RadioGroup1.TabIndex = 7
        '
        'ftotal
        '
        Me.ftotal.Enabled = False
        Me.ftotal.Location = New System.Drawing.Point(37, 147)
        Me.ftotal.Name = "ftotal"
        Me.ftotal.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ftotal.Properties.Appearance.Options.UseFont = True
        Me.ftotal.Size = New System.Drawing.Size(100, 26)
        Me.ftotal.TabIndex = 8
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(37, 128)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl2.TabIndex = 9
        Me.LabelControl2.Text = "Total"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(143, 128)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl4.TabIndex = 11
        Me.LabelControl4.Text = "Discount"
        '
        'fdiscount
        '
        Me.fdiscount.Location = New System.Drawing.Point(143, 147)
        Me.fdiscount.Name = "fdiscount"
        Me.fdiscount.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fdiscount.Properties.Appearance.Options.UseFont = True
        Me.fdiscount.Size = New System.Drawing.Size(100, 26)
        Me.fdiscount.TabIndex = 10
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(335, 128)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl5.TabIndex = 13
        Me.LabelControl5.Text = "Result"
        '
        'fresult
        '
        Me.fresult.Location = New System.Drawing.Point(335, 147)
        Me.fresult.Name = "fresult"
        Me.fresult.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fresult.Properties.Appearance.Options.UseFont = True
        Me.fresult.Size = New System.Drawing.Size(100, 26)
        Me.fresult.TabIndex = 12
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton1.Appearance.BorderColor = System.Drawing.Color.OrangeRed
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseBorderColor = True
        Me.SimpleButton1.Location = New System.Drawing.Point(441, 146)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(83, 27)
        Me.SimpleButton1.TabIndex = 14
        Me.SimpleButton1.Text = "APPLY"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton2.Appearance.BorderColor = System.Drawing.Color.OrangeRed
        Me.SimpleButton2.Appearance.Options.UseBackColor = True
        Me.SimpleButton2.Appearance.Options.UseBorderColor = True
        Me.SimpleButton2.Location = New System.Drawing.Point(441, 239)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(83, 27)
        Me.SimpleButton2.TabIndex = 21
        Me.SimpleButton2.Text = "APPLY"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(335, 221)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl6.TabIndex = 20
        Me.LabelControl6.Text = "Result"
        '
        'sresult
        '
        Me.sresult.Enabled = False
        Me.sresult.Location = New System.Drawing.Point(335, 240)
        Me.sresult.Name = "sresult"
        Me.sresult.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sresult.Properties.Appearance.Options.UseFont = True
        Me.sresult.Size = New System.Drawing.Size(100, 26)
        Me.sresult.TabIndex = 19
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(143, 221)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl7.TabIndex = 18
        Me.LabelControl7.Text = "Discount"
        '
        'sdiscount
        '
        Me.sdiscount.Location = New System.Drawing.Point(143, 240)
        Me.sdiscount.Name = "sdiscount"
        Me.sdiscount.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sdiscount.Properties.Appearance.Options.UseFont = True
        Me.sdiscount.Size = New System.Drawing.Size(100, 26)
        Me.sdiscount.TabIndex = 17
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(37, 221)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl8.TabIndex = 16
        Me.LabelControl8.Text = "Total"
        '
        'stotal
        '
        Me.stotal.Enabled = False
        Me.stotal.Location = New System.Drawing.Point(37, 240)
        Me.stotal.Name = "stotal"
        Me.stotal.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stotal.Properties.Appearance.Options.UseFont = True
        Me.stotal.Size = New System.Drawing.Size(100, 26)
        Me.stotal.TabIndex = 15
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(143, 273)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(4, 13)
        Me.LabelControl9.TabIndex = 22
        Me.LabelControl9.Text = "-"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton3.Appearance.BorderColor = System.Drawing.Color.OrangeRed
        Me.SimpleButton3.Appearance.Options.UseBackColor = True
        Me.SimpleButton3.Appearance.Options.UseBorderColor = True
        Me.SimpleButton3.Location = New System.Drawing.Point(441, 340)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(83, 27)
        Me.SimpleButton3.TabIndex = 29
        Me.SimpleButton3.Text = "APPLY"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(335, 322)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl1.TabIndex = 28
        Me.LabelControl1.Text = "Result"
        '
        'TextEdit1
        '
        Me.TextEdit1.Enabled = False
        Me.TextEdit1.Location = New System.Drawing.Point(335, 341)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(100, 26)
        Me.TextEdit1.TabIndex = 27
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(143, 179)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(4, 13)
        Me.LabelControl10.TabIndex = 26
        Me.LabelControl10.Text = "-"
        '
        'TextEdit2
        '
        Me.TextEdit2.Location = New System.Drawing.Point(143, 341)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Size = New System.Drawing.Size(100, 26)
        Me.TextEdit2.TabIndex = 25
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(37, 322)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl11.TabIndex = 24
        Me.LabelControl11.Text = "Current MRP"
        '
        'TextEdit3
        '
        Me.TextEdit3.Enabled = False
        Me.TextEdit3.Location = New System.Drawing.Point(37, 341)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Size = New System.Drawing.Size(100, 26)
        Me.TextEdit3.TabIndex = 23
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(143, 373)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(4, 13)
        Me.LabelControl12.TabIndex = 30
        Me.LabelControl12.Text = "-"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(143, 322)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl13.TabIndex = 31
        Me.LabelControl13.Text = "New MRP"
        '
        'o1
        '
        Me.o1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.o1.Location = New System.Drawing.Point(37, 128)
        Me.o1.Name = "o1"
        Me.o1.Size = New System.Drawing.Size(487, 55)
        Me.o1.TabIndex = 32
        Me.o1.Visible = False
        '
        'o2
        '
        Me.o2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.o2.Location = New System.Drawing.Point(37, 221)
        Me.o2.Name = "o2"
        Me.o2.Size = New System.Drawing.Size(487, 55)
        Me.o2.TabIndex = 33
        '
        'o3
        '
        Me.o3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.o3.Location = New System.Drawing.Point(37, 322)
        Me.o3.Name = "o3"
        Me.o3.Size = New System.Drawing.Size(487, 55)
        Me.o3.TabIndex = 34
        '
        'frmdiscountbig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.o3)
        Me.Controls.Add(Me.o2)
        Me.Controls.Add(Me.o1)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.TextEdit1)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.TextEdit2)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.TextEdit3)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.sresult)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.sdiscount)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.stotal)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.fresult)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.fdiscount)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.ftotal)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.RadioGroup1)
        Me.Name = "frmdiscountbig"
        Me.Size = New System.Drawing.Size(539, 402)
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ftotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fdiscount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fresult.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sresult.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sdiscount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.o1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.o2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.o3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents ftotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fdiscount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fresult As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sresult As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sdiscount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents stotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents o1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents o2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents o3 As DevExpress.XtraEditors.PanelControl

End Class
