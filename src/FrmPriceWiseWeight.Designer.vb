<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmPriceWiseWeight
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl1 overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.btn10 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn9 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn2dot5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn3dot5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn4dot5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn8 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn7 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn6 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn1Dot5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn1 = New DevExpress.XtraEditors.SimpleButton()
        Me.b900 = New DevExpress.XtraEditors.SimpleButton()
        Me.b800 = New DevExpress.XtraEditors.SimpleButton()
        Me.b700 = New DevExpress.XtraEditors.SimpleButton()
        Me.b600 = New DevExpress.XtraEditors.SimpleButton()
        Me.b550 = New DevExpress.XtraEditors.SimpleButton()
        Me.b500 = New DevExpress.XtraEditors.SimpleButton()
        Me.b450 = New DevExpress.XtraEditors.SimpleButton()
        Me.b400 = New DevExpress.XtraEditors.SimpleButton()
        Me.b350 = New DevExpress.XtraEditors.SimpleButton()
        Me.b300 = New DevExpress.XtraEditors.SimpleButton()
        Me.b250 = New DevExpress.XtraEditors.SimpleButton()
        Me.b200 = New DevExpress.XtraEditors.SimpleButton()
        Me.b150 = New DevExpress.XtraEditors.SimpleButton()
        Me.b100 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.b50 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPrice = New DevExpress.XtraEditors.TextEdit()
        Me.txtgram = New DevExpress.XtraEditors.TextEdit()
        Me.txtKg = New DevExpress.XtraEditors.TextEdit()
        Me.lblPrice = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblP = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        Me.b650 = New DevExpress.XtraEditors.SimpleButton()
        Me.b750 = New DevExpress.XtraEditors.SimpleButton()
        Me.b850 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtgram.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn10
        '
        Me.btn10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn10.Appearance.Options.UseFont = True
        Me.btn10.Location = New System.Drawing.Point(313, 365)
        Me.btn10.Name = "btn10"
        Me.btn10.Size = New System.Drawing.Size(67, 43)
        Me.btn10.TabIndex = 60
        Me.btn10.Text = "10"
        '
        'btn9
        '
        Me.btn9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn9.Appearance.Options.UseFont = True
        Me.btn9.Location = New System.Drawing.Point(238, 365)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(67, 43)
        Me.btn9.TabIndex = 59
        Me.btn9.Text = "9"
        '
        'btn2dot5
        '
        Me.btn2dot5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn2dot5.Appearance.Options.UseFont = True
        Me.btn2dot5.Location = New System.Drawing.Point(238, 316)
        Me.btn2dot5.Name = "btn2dot5"
        Me.btn2dot5.Size = New System.Drawing.Size(67, 43)
        Me.btn2dot5.TabIndex = 58
        Me.btn2dot5.Text = "2.5"
        '
        'btn3
        '
        Me.btn3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn3.Appearance.Options.UseFont = True
        Me.btn3.Location = New System.Drawing.Point(313, 316)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(67, 43)
        Me.btn3.TabIndex = 57
        Me.btn3.Text = "3"
        '
        'btn3dot5
        '
        Me.btn3dot5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn3dot5.Appearance.Options.UseFont = True
        Me.btn3dot5.Location = New System.Drawing.Point(388, 316)
        Me.btn3dot5.Name = "btn3dot5"
        Me.btn3dot5.Size = New System.Drawing.Size(67, 43)
        Me.btn3dot5.TabIndex = 56
        Me.btn3dot5.Text = "3.5"
        '
        'btn4
        '
        Me.btn4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn4.Appearance.Options.UseFont = True
        Me.btn4.Location = New System.Drawing.Point(463, 316)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(67, 43)
        Me.btn4.TabIndex = 55
        Me.btn4.Text = "4"
        '
        'btn4dot5
        '
        Me.btn4dot5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn4dot5.Appearance.Options.UseFont = True
        Me.btn4dot5.Location = New System.Drawing.Point(538, 316)
        Me.btn4dot5.Name = "btn4dot5"
        Me.btn4dot5.Size = New System.Drawing.Size(67, 43)
        Me.btn4dot5.TabIndex = 54
        Me.btn4dot5.Text = "4.5"
        '
        'btn5
        '
        Me.btn5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn5.Appearance.Options.UseFont = True
        Me.btn5.Location = New System.Drawing.Point(613, 316)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(67, 43)
        Me.btn5.TabIndex = 53
        Me.btn5.Text = "5"
        '
        'btn8
        '
        Me.btn8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn8.Appearance.Options.UseFont = True
        Me.btn8.Location = New System.Drawing.Point(163, 365)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(67, 43)
        Me.btn8.TabIndex = 52
        Me.btn8.Text = "8"
        '
        'btn7
        '
        Me.btn7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn7.Appearance.Options.UseFont = True
        Me.btn7.Location = New System.Drawing.Point(88, 365)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(67, 43)
        Me.btn7.TabIndex = 51
        Me.btn7.Text = "7"
        '
        'btn6
        '
        Me.btn6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn6.Appearance.Options.UseFont = True
        Me.btn6.Location = New System.Drawing.Point(13, 365)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(67, 43)
        Me.btn6.TabIndex = 50
        Me.btn6.Text = "6"
        '
        'btn2
        '
        Me.btn2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn2.Appearance.Options.UseFont = True
        Me.btn2.Location = New System.Drawing.Point(163, 316)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(67, 43)
        Me.btn2.TabIndex = 49
        Me.btn2.Text = "2"
        '
        'btn1Dot5
        '
        Me.btn1Dot5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn1Dot5.Appearance.Options.UseFont = True
        Me.btn1Dot5.Location = New System.Drawing.Point(88, 316)
        Me.btn1Dot5.Name = "btn1Dot5"
        Me.btn1Dot5.Size = New System.Drawing.Size(67, 43)
        Me.btn1Dot5.TabIndex = 48
        Me.btn1Dot5.Text = "1.5"
        '
        'btn1
        '
        Me.btn1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.Location = New System.Drawing.Point(13, 316)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(67, 43)
        Me.btn1.TabIndex = 47
        Me.btn1.Text = "1"
        '
        'b900
        '
        Me.b900.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b900.Appearance.Options.UseFont = True
        Me.b900.Location = New System.Drawing.Point(613, 223)
        Me.b900.Name = "b900"
        Me.b900.Size = New System.Drawing.Size(67, 43)
        Me.b900.TabIndex = 28
        Me.b900.Text = "900"
        '
        'b800
        '
        Me.b800.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b800.Appearance.Options.UseFont = True
        Me.b800.Location = New System.Drawing.Point(463, 223)
        Me.b800.Name = "b800"
        Me.b800.Size = New System.Drawing.Size(67, 43)
        Me.b800.TabIndex = 26
        Me.b800.Text = "800"
        '
        'b700
        '
        Me.b700.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b700.Appearance.Options.UseFont = True
        Me.b700.Location = New System.Drawing.Point(313, 223)
        Me.b700.Name = "b700"
        Me.b700.Size = New System.Drawing.Size(67, 43)
        Me.b700.TabIndex = 24
        Me.b700.Text = "700"
        '
        'b600
        '
        Me.b600.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b600.Appearance.Options.UseFont = True
        Me.b600.Location = New System.Drawing.Point(163, 223)
        Me.b600.Name = "b600"
        Me.b600.Size = New System.Drawing.Size(67, 43)
        Me.b600.TabIndex = 22
        Me.b600.Text = "600"
        '
        'b550
        '
        Me.b550.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b550.Appearance.Options.UseFont = True
        Me.b550.Location = New System.Drawing.Point(88, 223)
        Me.b550.Name = "b550"
        Me.b550.Size = New System.Drawing.Size(67, 43)
        Me.b550.TabIndex = 21
        Me.b550.Text = "550"
        '
        'b500
        '
        Me.b500.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b500.Appearance.Options.UseFont = True
        Me.b500.Location = New System.Drawing.Point(13, 223)
        Me.b500.Name = "b500"
        Me.b500.Size = New System.Drawing.Size(67, 43)
        Me.b500.TabIndex = 20
        Me.b500.Text = "500"
        '
        'b450
        '
        Me.b450.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b450.Appearance.Options.UseFont = True
        Me.b450.Location = New System.Drawing.Point(613, 173)
        Me.b450.Name = "b450"
        Me.b450.Size = New System.Drawing.Size(67, 43)
        Me.b450.TabIndex = 19
        Me.b450.Text = "450"
        '
        'b400
        '
        Me.b400.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b400.Appearance.Options.UseFont = True
        Me.b400.Location = New System.Drawing.Point(538, 173)
        Me.b400.Name = "b400"
        Me.b400.Size = New System.Drawing.Size(67, 43)
        Me.b400.TabIndex = 18
        Me.b400.Text = "400"
        '
        'b350
        '
        Me.b350.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b350.Appearance.Options.UseFont = True
        Me.b350.Location = New System.Drawing.Point(463, 173)
        Me.b350.Name = "b350"
        Me.b350.Size = New System.Drawing.Size(67, 43)
        Me.b350.TabIndex = 17
        Me.b350.Text = "350"
        '
        'b300
        '
        Me.b300.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b300.Appearance.Options.UseFont = True
        Me.b300.Location = New System.Drawing.Point(388, 173)
        Me.b300.Name = "b300"
        Me.b300.Size = New System.Drawing.Size(67, 43)
        Me.b300.TabIndex = 16
        Me.b300.Text = "300"
        '
        'b250
        '
        Me.b250.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b250.Appearance.Options.UseFont = True
        Me.b250.Location = New System.Drawing.Point(313, 173)
        Me.b250.Name = "b250"
        Me.b250.Size = New System.Drawing.Size(67, 43)
        Me.b250.TabIndex = 15
        Me.b250.Text = "250"
        '
        'b200
        '
        Me.b200.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b200.Appearance.Options.UseFont = True
        Me.b200.Location = New System.Drawing.Point(238, 173)
        Me.b200.Name = "b200"
        Me.b200.Size = New System.Drawing.Size(67, 43)
        Me.b200.TabIndex = 14
        Me.b200.Text = "200"
        '
        'b150
        '
        Me.b150.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b150.Appearance.Options.UseFont = True
        Me.b150.Location = New System.Drawing.Point(163, 173)
        Me.b150.Name = "b150"
        Me.b150.Size = New System.Drawing.Size(67, 43)
        Me.b150.TabIndex = 13
        Me.b150.Text = "150"
        '
        'b100
        '
        Me.b100.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b100.Appearance.Options.UseFont = True
        Me.b100.Location = New System.Drawing.Point(88, 173)
        Me.b100.Name = "b100"
        Me.b100.Size = New System.Drawing.Size(67, 43)
        Me.b100.TabIndex = 12
        Me.b100.Text = "100"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(13, 281)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(31, 25)
        Me.LabelControl6.TabIndex = 11
        Me.LabelControl6.Text = "KG"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(13, 141)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(58, 25)
        Me.LabelControl5.TabIndex = 10
        Me.LabelControl5.Text = "Gram"
        '
        'b50
        '
        Me.b50.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b50.Appearance.Options.UseFont = True
        Me.b50.Location = New System.Drawing.Point(14, 174)
        Me.b50.Name = "b50"
        Me.b50.Size = New System.Drawing.Size(67, 43)
        Me.b50.TabIndex = 9
        Me.b50.Text = "50"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(229, 68)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(29, 14)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Price"
        '
        'txtPrice
        '
        Me.txtPrice.Location = New System.Drawing.Point(276, 60)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.txtPrice.Properties.Appearance.Options.UseFont = True
        Me.txtPrice.Properties.Mask.EditMask = "N2"
        Me.txtPrice.Size = New System.Drawing.Size(174, 30)
        Me.txtPrice.TabIndex = 2
        '
        'txtgram
        '
        Me.txtgram.Location = New System.Drawing.Point(68, 63)
        Me.txtgram.Name = "txtgram"
        Me.txtgram.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgram.Properties.Appearance.Options.UseFont = True
        Me.txtgram.Properties.Mask.EditMask = "N0"
        Me.txtgram.Size = New System.Drawing.Size(152, 30)
        Me.txtgram.TabIndex = 1
        '
        'txtKg
        '
        Me.txtKg.Location = New System.Drawing.Point(68, 26)
        Me.txtKg.Name = "txtKg"
        Me.txtKg.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKg.Properties.Appearance.Options.UseFont = True
        Me.txtKg.Properties.Mask.EditMask = "N3"
        Me.txtKg.Size = New System.Drawing.Size(152, 30)
        Me.txtKg.TabIndex = 0
        '
        'lblPrice
        '
        Me.lblPrice.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrice.Appearance.Options.UseFont = True
        Me.lblPrice.Location = New System.Drawing.Point(276, 33)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(7, 19)
        Me.lblPrice.TabIndex = 2
        Me.lblPrice.Text = "-"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(22, 70)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(31, 14)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Gram"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(22, 33)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(16, 14)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "KG"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.check__1_
        Me.SimpleButton1.Location = New System.Drawing.Point(71, 103)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(65, 31)
        Me.SimpleButton1.TabIndex = 61
        Me.SimpleButton1.Text = "ok"
        '
        'lblP
        '
        Me.lblP.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP.Appearance.Options.UseFont = True
        Me.lblP.Location = New System.Drawing.Point(276, 109)
        Me.lblP.Name = "lblP"
        Me.lblP.Size = New System.Drawing.Size(7, 19)
        Me.lblP.TabIndex = 62
        Me.lblP.Text = "-"
        Me.lblP.Visible = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Image = My.Resources.Resources.Delete
        Me.SimpleButton2.Location = New System.Drawing.Point(142, 103)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(65, 31)
        Me.SimpleButton2.TabIndex = 63
        Me.SimpleButton2.Text = "Close"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Location = New System.Drawing.Point(535, 94)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(55, 34)
        Me.SimpleButton3.TabIndex = 68
        Me.SimpleButton3.Text = "2"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Location = New System.Drawing.Point(473, 18)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(55, 34)
        Me.SimpleButton4.TabIndex = 64
        Me.SimpleButton4.Text = "7"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Location = New System.Drawing.Point(535, 18)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(55, 34)
        Me.SimpleButton5.TabIndex = 65
        Me.SimpleButton5.Text = "8"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Location = New System.Drawing.Point(597, 18)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(55, 34)
        Me.SimpleButton6.TabIndex = 66
        Me.SimpleButton6.Text = "9"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Location = New System.Drawing.Point(473, 94)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(55, 34)
        Me.SimpleButton7.TabIndex = 67
        Me.SimpleButton7.Text = "1"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.Location = New System.Drawing.Point(473, 132)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(118, 34)
        Me.SimpleButton8.TabIndex = 73
        Me.SimpleButton8.Text = "0"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.Location = New System.Drawing.Point(597, 94)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(55, 34)
        Me.SimpleButton9.TabIndex = 72
        Me.SimpleButton9.Text = "3"
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.Location = New System.Drawing.Point(597, 56)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(55, 34)
        Me.SimpleButton10.TabIndex = 71
        Me.SimpleButton10.Text = "6"
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton11.Appearance.Options.UseFont = True
        Me.SimpleButton11.Location = New System.Drawing.Point(535, 56)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(55, 34)
        Me.SimpleButton11.TabIndex = 70
        Me.SimpleButton11.Text = "5"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton12.Appearance.Options.UseFont = True
        Me.SimpleButton12.Location = New System.Drawing.Point(473, 56)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(55, 34)
        Me.SimpleButton12.TabIndex = 69
        Me.SimpleButton12.Text = "4"
        '
        'SimpleButton13
        '
        Me.SimpleButton13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton13.Appearance.Options.UseFont = True
        Me.SimpleButton13.Location = New System.Drawing.Point(597, 132)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(55, 34)
        Me.SimpleButton13.TabIndex = 74
        Me.SimpleButton13.Text = "."
        '
        'b650
        '
        Me.b650.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b650.Appearance.Options.UseFont = True
        Me.b650.Location = New System.Drawing.Point(238, 223)
        Me.b650.Name = "b650"
        Me.b650.Size = New System.Drawing.Size(67, 43)
        Me.b650.TabIndex = 23
        Me.b650.Text = "650"
        '
        'b750
        '
        Me.b750.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b750.Appearance.Options.UseFont = True
        Me.b750.Location = New System.Drawing.Point(388, 223)
        Me.b750.Name = "b750"
        Me.b750.Size = New System.Drawing.Size(67, 43)
        Me.b750.TabIndex = 25
        Me.b750.Text = "750"
        '
        'b850
        '
        Me.b850.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b850.Appearance.Options.UseFont = True
        Me.b850.Location = New System.Drawing.Point(538, 223)
        Me.b850.Name = "b850"
        Me.b850.Size = New System.Drawing.Size(67, 43)
        Me.b850.TabIndex = 27
        Me.b850.Text = "850"
        '
        'BtnClear
        '
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = My.Resources.Resources.broom
        Me.BtnClear.Location = New System.Drawing.Point(213, 103)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(70, 31)
        Me.BtnClear.TabIndex = 78
        Me.BtnClear.Text = "Clear"
        '
        'FrmPriceWiseWeight
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.b850)
        Me.Controls.Add(Me.b750)
        Me.Controls.Add(Me.b650)
        Me.Controls.Add(Me.SimpleButton13)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.SimpleButton8)
        Me.Controls.Add(Me.SimpleButton9)
        Me.Controls.Add(Me.SimpleButton10)
        Me.Controls.Add(Me.SimpleButton11)
        Me.Controls.Add(Me.SimpleButton12)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.lblP)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.btn10)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btn2dot5)
        Me.Controls.Add(Me.txtKg)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.btn3dot5)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.btn4dot5)
        Me.Controls.Add(Me.txtPrice)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.lblPrice)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.txtgram)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.b250)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.b50)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.btn1Dot5)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.b100)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.b150)
        Me.Controls.Add(Me.b900)
        Me.Controls.Add(Me.b200)
        Me.Controls.Add(Me.b800)
        Me.Controls.Add(Me.b300)
        Me.Controls.Add(Me.b700)
        Me.Controls.Add(Me.b350)
        Me.Controls.Add(Me.b600)
        Me.Controls.Add(Me.b400)
        Me.Controls.Add(Me.b550)
        Me.Controls.Add(Me.b450)
        Me.Controls.Add(Me.b500)
        Me.Name = "FrmPriceWiseWeight"
        Me.Size = New System.Drawing.Size(697, 435)
        CType(Me.txtPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtgram.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPrice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPrice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtgram As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKg As DevExpress.XtraEditors.TextEdit
    Friend WithEvents b50 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn2dot5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn3dot5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn4dot5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn1Dot5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b900 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b800 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b700 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b600 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b550 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b500 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b450 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b400 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b350 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b300 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b250 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b200 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b150 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b100 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton13 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b650 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b750 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents b850 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton

End Class
