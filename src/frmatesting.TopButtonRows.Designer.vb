Partial Class frmatesting
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.btn10.Name = "btn10"
        Me.btn10.Size = New System.Drawing.Size(67, 43)
        Me.btn10.TabIndex = 60
        Me.btn10.Text = "14"
        '
        'btn9
        '
        Me.btn9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn9.Appearance.Options.UseFont = True
        Me.btn9.Location = New System.Drawing.Point(915, 20)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(67, 43)
        Me.btn9.TabIndex = 59
        Me.btn9.Text = "13"
        '
        'btn2dot5
        '
        Me.btn2dot5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn2dot5.Appearance.Options.UseFont = True
        Me.btn2dot5.Location = New System.Drawing.Point(249, 20)
        Me.btn2dot5.Name = "btn2dot5"
        Me.btn2dot5.Size = New System.Drawing.Size(67, 43)
        Me.btn2dot5.TabIndex = 58
        Me.btn2dot5.Text = "4"
        '
        'btn3
        '
        Me.btn3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn3.Appearance.Options.UseFont = True
        Me.btn3.Location = New System.Drawing.Point(323, 20)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(67, 43)
        Me.btn3.TabIndex = 57
        Me.btn3.Text = "5"
        '
        'btn3dot5
        '
        Me.btn3dot5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn3dot5.Appearance.Options.UseFont = True
        Me.btn3dot5.Location = New System.Drawing.Point(397, 20)
        Me.btn3dot5.Name = "btn3dot5"
        Me.btn3dot5.Size = New System.Drawing.Size(67, 43)
        Me.btn3dot5.TabIndex = 56
        Me.btn3dot5.Text = "6"
        '
        'btn4
        '
        Me.btn4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn4.Appearance.Options.UseFont = True
        Me.btn4.Location = New System.Drawing.Point(471, 20)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(67, 43)
        Me.btn4.TabIndex = 55
        Me.btn4.Text = "7"
        '
        'btn4dot5
        '
        Me.btn4dot5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn4dot5.Appearance.Options.UseFont = True
        Me.btn4dot5.Location = New System.Drawing.Point(545, 20)
        Me.btn4dot5.Name = "btn4dot5"
        Me.btn4dot5.Size = New System.Drawing.Size(67, 43)
        Me.btn4dot5.TabIndex = 54
        Me.btn4dot5.Text = "8"
        '
        'btn5
        '
        Me.btn5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn5.Appearance.Options.UseFont = True
        Me.btn5.Location = New System.Drawing.Point(619, 20)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(67, 43)
        Me.btn5.TabIndex = 53
        Me.btn5.Text = "9"
        '
        'btn8
        '
        Me.btn8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn8.Appearance.Options.UseFont = True
        Me.btn8.Location = New System.Drawing.Point(841, 20)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(67, 43)
        Me.btn8.TabIndex = 52
        Me.btn8.Text = "12"
        '
        'btn7
        '
        Me.btn7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn7.Appearance.Options.UseFont = True
        Me.btn7.Location = New System.Drawing.Point(767, 20)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(67, 43)
        Me.btn7.TabIndex = 51
        Me.btn7.Text = "11"
        '
        'btn6
        '
        Me.btn6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn6.Appearance.Options.UseFont = True
        Me.btn6.Location = New System.Drawing.Point(693, 20)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(67, 43)
        Me.btn6.TabIndex = 50
        Me.btn6.Text = "10"
        '
        'btn2
        '
        Me.btn2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn2.Appearance.Options.UseFont = True
        Me.btn2.Location = New System.Drawing.Point(175, 20)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(67, 43)
        Me.btn2.TabIndex = 49
        Me.btn2.Text = "3"
        '
        'btn1Dot5
        '
        Me.btn1Dot5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn1Dot5.Appearance.Options.UseFont = True
        Me.btn1Dot5.Location = New System.Drawing.Point(101, 20)
        Me.btn1Dot5.Name = "btn1Dot5"
        Me.btn1Dot5.Size = New System.Drawing.Size(67, 43)
        Me.btn1Dot5.TabIndex = 48
        Me.btn1Dot5.Text = "2"
        '
        'btn1
        '
        Me.btn1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.Location = New System.Drawing.Point(27, 20)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(67, 43)
        Me.btn1.TabIndex = 47
        Me.btn1.Text = "1"
        '
        'b900
        '
        Me.b900.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b900.Appearance.Options.UseFont = True
        Me.b900.Location = New System.Drawing.Point(693, 71)
        Me.b900.Name = "b900"
        Me.b900.Size = New System.Drawing.Size(67, 43)
        Me.b900.TabIndex = 28
        Me.b900.Text = "33"
        '
        'b800
        '
        Me.b800.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b800.Appearance.Options.UseFont = True
        Me.b800.Location = New System.Drawing.Point(619, 71)
        Me.b800.Name = "b800"
        Me.b800.Size = New System.Drawing.Size(67, 43)
        Me.b800.TabIndex = 26
        Me.b800.Text = "32"
        '
        'b700
        '
        Me.b700.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b700.Appearance.Options.UseFont = True
        Me.b700.Location = New System.Drawing.Point(545, 71)
        Me.b700.Name = "b700"
        Me.b700.Size = New System.Drawing.Size(67, 43)
        Me.b700.TabIndex = 24
        Me.b700.Text = "31"
        '
        'b600
        '
        Me.b600.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b600.Appearance.Options.UseFont = True
        Me.b600.Location = New System.Drawing.Point(471, 71)
        Me.b600.Name = "b600"
        Me.b600.Size = New System.Drawing.Size(67, 43)
        Me.b600.TabIndex = 22
        Me.b600.Text = "30"
        '
        'b550
        '
        Me.b550.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b550.Appearance.Options.UseFont = True
        Me.b550.Location = New System.Drawing.Point(397, 71)
        Me.b550.Name = "b550"
        Me.b550.Size = New System.Drawing.Size(67, 43)
        Me.b550.TabIndex = 21
        Me.b550.Text = "29"
        '
        'b500
        '
        Me.b500.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b500.Appearance.Options.UseFont = True
        Me.b500.Location = New System.Drawing.Point(323, 71)
        Me.b500.Name = "b500"
        Me.b500.Size = New System.Drawing.Size(67, 43)
        Me.b500.TabIndex = 20
        Me.b500.Text = "28"
        '
        'b450
        '
        Me.b450.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b450.Appearance.Options.UseFont = True
        Me.b450.Location = New System.Drawing.Point(249, 71)
        Me.b450.Name = "b450"
        Me.b450.Size = New System.Drawing.Size(67, 43)
        Me.b450.TabIndex = 19
        Me.b450.Text = "27"
        '
        'b400
        '
        Me.b400.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b400.Appearance.Options.UseFont = True
        Me.b400.Location = New System.Drawing.Point(175, 71)
        Me.b400.Name = "b400"
        Me.b400.Size = New System.Drawing.Size(67, 43)
        Me.b400.TabIndex = 18
        Me.b400.Text = "26"
        '
        'b350
        '
        Me.b350.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b350.Appearance.Options.UseFont = True
        Me.b350.Location = New System.Drawing.Point(101, 71)
        Me.b350.Name = "b350"
        Me.b350.Size = New System.Drawing.Size(67, 43)
        Me.b350.TabIndex = 17
        Me.b350.Text = "25"
        '
        'b300
        '
        Me.b300.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b300.Appearance.Options.UseFont = True
        Me.b300.Location = New System.Drawing.Point(27, 71)
        Me.b300.Name = "b300"
        Me.b300.Size = New System.Drawing.Size(67, 43)
        Me.b300.TabIndex = 16
        Me.b300.Text = "24"
        '
        'b250
        '
        Me.b250.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b250.Appearance.Options.UseFont = True
        Me.b250.Location = New System.Drawing.Point(1654, 23)
        Me.b250.Name = "b250"
        Me.b250.Size = New System.Drawing.Size(67, 43)
        Me.b250.TabIndex = 15
        Me.b250.Text = "23"
        '
        'b200
        '
        Me.b200.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b200.Appearance.Options.UseFont = True
        Me.b200.Location = New System.Drawing.Point(1581, 20)
        Me.b200.Name = "b200"
        Me.b200.Size = New System.Drawing.Size(67, 43)
        Me.b200.TabIndex = 14
        Me.b200.Text = "22"
        '
        'b150
        '
        Me.b150.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b150.Appearance.Options.UseFont = True
        Me.b150.Location = New System.Drawing.Point(1507, 20)
        Me.b150.Name = "b150"
        Me.b150.Size = New System.Drawing.Size(67, 43)
        Me.b150.TabIndex = 13
        Me.b150.Text = "21"
        '
        'b100
        '
        Me.b100.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b100.Appearance.Options.UseFont = True
        Me.b100.Location = New System.Drawing.Point(1433, 20)
        Me.b100.Name = "b100"
        Me.b100.Size = New System.Drawing.Size(67, 43)
        Me.b100.TabIndex = 12
        Me.b100.Text = "20"
        '
        'b50
        '
        Me.b50.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.b50.Appearance.Options.UseFont = True
        Me.b50.Location = New System.Drawing.Point(1359, 20)
        Me.b50.Name = "b50"
        Me.b50.Size = New System.Drawing.Size(67, 43)
        Me.b50.TabIndex = 9
        Me.b50.Text = "19"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(249, 122)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton1.TabIndex = 89
        Me.SimpleButton1.Text = "50"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Location = New System.Drawing.Point(175, 122)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton2.TabIndex = 88
        Me.SimpleButton2.Text = "49"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Location = New System.Drawing.Point(1211, 71)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton3.TabIndex = 87
        Me.SimpleButton3.Text = "40"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Location = New System.Drawing.Point(1285, 71)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton4.TabIndex = 86
        Me.SimpleButton4.Text = "41"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Location = New System.Drawing.Point(1359, 71)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton5.TabIndex = 85
        Me.SimpleButton5.Text = "42"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Location = New System.Drawing.Point(1433, 71)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton6.TabIndex = 84
        Me.SimpleButton6.Text = "43"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Location = New System.Drawing.Point(1507, 71)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton7.TabIndex = 83
        Me.SimpleButton7.Text = "44"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.Location = New System.Drawing.Point(1581, 71)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton8.TabIndex = 82
        Me.SimpleButton8.Text = "45"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.Location = New System.Drawing.Point(101, 122)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton9.TabIndex = 81
        Me.SimpleButton9.Text = "48"
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.Location = New System.Drawing.Point(27, 122)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton10.TabIndex = 80
        Me.SimpleButton10.Text = "47"
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton11.Appearance.Options.UseFont = True
        Me.SimpleButton11.Location = New System.Drawing.Point(1654, 71)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton11.TabIndex = 79
        Me.SimpleButton11.Text = "46"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton12.Appearance.Options.UseFont = True
        Me.SimpleButton12.Location = New System.Drawing.Point(1137, 71)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton12.TabIndex = 78
        Me.SimpleButton12.Text = "39"
        '
        'SimpleButton13
        '
        Me.SimpleButton13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton13.Appearance.Options.UseFont = True
        Me.SimpleButton13.Location = New System.Drawing.Point(1063, 71)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton13.TabIndex = 77
        Me.SimpleButton13.Text = "38"
        '
        'SimpleButton14
        '
        Me.SimpleButton14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton14.Appearance.Options.UseFont = True
        Me.SimpleButton14.Location = New System.Drawing.Point(989, 71)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton14.TabIndex = 76
        Me.SimpleButton14.Text = "37"
        '
        'SimpleButton15
        '
        Me.SimpleButton15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton15.Appearance.Options.UseFont = True
        Me.SimpleButton15.Location = New System.Drawing.Point(1654, 122)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton15.TabIndex = 75
        Me.SimpleButton15.Text = "69"
        '
        'SimpleButton16
        '
        Me.SimpleButton16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton16.Appearance.Options.UseFont = True
        Me.SimpleButton16.Location = New System.Drawing.Point(1581, 122)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton16.TabIndex = 74
        Me.SimpleButton16.Text = "68"
        '
        'SimpleButton17
        '
        Me.SimpleButton17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton17.Appearance.Options.UseFont = True
        Me.SimpleButton17.Location = New System.Drawing.Point(1507, 122)
        Me.SimpleButton17.Name = "SimpleButton17"
        Me.SimpleButton17.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton17.TabIndex = 73
        Me.SimpleButton17.Text = "67"
        '
        'SimpleButton18
        '
        Me.SimpleButton18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton18.Appearance.Options.UseFont = True
        Me.SimpleButton18.Location = New System.Drawing.Point(1433, 122)
        Me.SimpleButton18.Name = "SimpleButton18"
        Me.SimpleButton18.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton18.TabIndex = 72
        Me.SimpleButton18.Text = "66"
        '
        'SimpleButton19
        '
        Me.SimpleButton19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton19.Appearance.Options.UseFont = True
        Me.SimpleButton19.Location = New System.Drawing.Point(1359, 122)
        Me.SimpleButton19.Name = "SimpleButton19"
        Me.SimpleButton19.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton19.TabIndex = 71
        Me.SimpleButton19.Text = "65"
        '
        'SimpleButton20
        '
        Me.SimpleButton20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton20.Appearance.Options.UseFont = True
        Me.SimpleButton20.Location = New System.Drawing.Point(1285, 122)
        Me.SimpleButton20.Name = "SimpleButton20"
        Me.SimpleButton20.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton20.TabIndex = 70
        Me.SimpleButton20.Text = "64"
        '
        'SimpleButton21
        '
        Me.SimpleButton21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton21.Appearance.Options.UseFont = True
        Me.SimpleButton21.Location = New System.Drawing.Point(1211, 122)
        Me.SimpleButton21.Name = "SimpleButton21"
        Me.SimpleButton21.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton21.TabIndex = 69
        Me.SimpleButton21.Text = "63"
        '
        'SimpleButton22
        '
        Me.SimpleButton22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton22.Appearance.Options.UseFont = True
        Me.SimpleButton22.Location = New System.Drawing.Point(1137, 122)
        Me.SimpleButton22.Name = "SimpleButton22"
        Me.SimpleButton22.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton22.TabIndex = 68
        Me.SimpleButton22.Text = "62"
        '
        'SimpleButton23
        '
        Me.SimpleButton23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton23.Appearance.Options.UseFont = True
        Me.SimpleButton23.Location = New System.Drawing.Point(1063, 122)
        Me.SimpleButton23.Name = "SimpleButton23"
        Me.SimpleButton23.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton23.TabIndex = 67
        Me.SimpleButton23.Text = "61"
        '
        'SimpleButton24
        '
        Me.SimpleButton24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton24.Appearance.Options.UseFont = True
        Me.SimpleButton24.Location = New System.Drawing.Point(989, 122)
        Me.SimpleButton24.Name = "SimpleButton24"
        Me.SimpleButton24.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton24.TabIndex = 66
        Me.SimpleButton24.Text = "60"
        '
        'SimpleButton25
        '
        Me.SimpleButton25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton25.Appearance.Options.UseFont = True
        Me.SimpleButton25.Location = New System.Drawing.Point(915, 122)
        Me.SimpleButton25.Name = "SimpleButton25"
        Me.SimpleButton25.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton25.TabIndex = 65
        Me.SimpleButton25.Text = "59"
        '
        'SimpleButton26
        '
        Me.SimpleButton26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton26.Appearance.Options.UseFont = True
        Me.SimpleButton26.Location = New System.Drawing.Point(841, 122)
        Me.SimpleButton26.Name = "SimpleButton26"
        Me.SimpleButton26.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton26.TabIndex = 64
        Me.SimpleButton26.Text = "58"
        '
        'SimpleButton27
        '
        Me.SimpleButton27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton27.Appearance.Options.UseFont = True
        Me.SimpleButton27.Location = New System.Drawing.Point(767, 122)
        Me.SimpleButton27.Name = "SimpleButton27"
        Me.SimpleButton27.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton27.TabIndex = 63
        Me.SimpleButton27.Text = "57"
        '
        'SimpleButton28
        '
        Me.SimpleButton28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton28.Appearance.Options.UseFont = True
        Me.SimpleButton28.Location = New System.Drawing.Point(693, 122)
        Me.SimpleButton28.Name = "SimpleButton28"
        Me.SimpleButton28.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton28.TabIndex = 62
        Me.SimpleButton28.Text = "56"
        '
        'SimpleButton29
        '
        Me.SimpleButton29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton29.Appearance.Options.UseFont = True
        Me.SimpleButton29.Location = New System.Drawing.Point(619, 122)
        Me.SimpleButton29.Name = "SimpleButton29"
        Me.SimpleButton29.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton29.TabIndex = 61
        Me.SimpleButton29.Text = "55"
        '
        'SimpleButton32
        '
        Me.SimpleButton32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton32.Appearance.Options.UseFont = True
        Me.SimpleButton32.Location = New System.Drawing.Point(1433, 224)
        Me.SimpleButton32.Name = "SimpleButton32"
        Me.SimpleButton32.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton32.TabIndex = 145
        Me.SimpleButton32.Text = "112"
        '
        'SimpleButton33
        '
        Me.SimpleButton33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton33.Appearance.Options.UseFont = True
        Me.SimpleButton33.Location = New System.Drawing.Point(1507, 224)
        Me.SimpleButton33.Name = "SimpleButton33"
        Me.SimpleButton33.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton33.TabIndex = 144
        Me.SimpleButton33.Text = "113"
        '
        'SimpleButton34
        '
        Me.SimpleButton34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton34.Appearance.Options.UseFont = True
        Me.SimpleButton34.Location = New System.Drawing.Point(1581, 224)
        Me.SimpleButton34.Name = "SimpleButton34"
        Me.SimpleButton34.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton34.TabIndex = 143
        Me.SimpleButton34.Text = "114"
        '
        'SimpleButton35
        '
        Me.SimpleButton35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton35.Appearance.Options.UseFont = True
        Me.SimpleButton35.Location = New System.Drawing.Point(1654, 224)
        Me.SimpleButton35.Name = "SimpleButton35"
        Me.SimpleButton35.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton35.TabIndex = 142
        Me.SimpleButton35.Text = "115"
        '
        'SimpleButton36
        '
        Me.SimpleButton36.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton36.Appearance.Options.UseFont = True
        Me.SimpleButton36.Location = New System.Drawing.Point(27, 275)
        Me.SimpleButton36.Name = "SimpleButton36"
        Me.SimpleButton36.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton36.TabIndex = 141
        Me.SimpleButton36.Text = "116"
        '
        'SimpleButton37
        '
        Me.SimpleButton37.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton37.Appearance.Options.UseFont = True
        Me.SimpleButton37.Location = New System.Drawing.Point(101, 276)
        Me.SimpleButton37.Name = "SimpleButton37"
        Me.SimpleButton37.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton37.TabIndex = 140
        Me.SimpleButton37.Text = "117"
        '
        'SimpleButton41
        '
        Me.SimpleButton41.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton41.Appearance.Options.UseFont = True
        Me.SimpleButton41.Location = New System.Drawing.Point(1359, 224)
        Me.SimpleButton41.Name = "SimpleButton41"
        Me.SimpleButton41.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton41.TabIndex = 136
        Me.SimpleButton41.Text = "111"
        '
        'SimpleButton42
        '
        Me.SimpleButton42.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton42.Appearance.Options.UseFont = True
        Me.SimpleButton42.Location = New System.Drawing.Point(1285, 224)
        Me.SimpleButton42.Name = "SimpleButton42"
        Me.SimpleButton42.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton42.TabIndex = 135
        Me.SimpleButton42.Text = "110"
        '
        'SimpleButton43
        '
        Me.SimpleButton43.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton43.Appearance.Options.UseFont = True
        Me.SimpleButton43.Location = New System.Drawing.Point(1211, 224)
        Me.SimpleButton43.Name = "SimpleButton43"
        Me.SimpleButton43.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton43.TabIndex = 134
        Me.SimpleButton43.Text = "109"
        '
        'SimpleButton59
        '
        Me.SimpleButton59.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton59.Appearance.Options.UseFont = True
        Me.SimpleButton59.Location = New System.Drawing.Point(1211, 173)
        Me.SimpleButton59.Name = "SimpleButton59"
        Me.SimpleButton59.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton59.TabIndex = 118
        Me.SimpleButton59.Text = "86"
        '
        'SimpleButton60
        '
        Me.SimpleButton60.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton60.Appearance.Options.UseFont = True
        Me.SimpleButton60.Location = New System.Drawing.Point(1137, 173)
        Me.SimpleButton60.Name = "SimpleButton60"
        Me.SimpleButton60.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton60.TabIndex = 117
        Me.SimpleButton60.Text = "85"
        '
        'SimpleButton61
        '
        Me.SimpleButton61.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton61.Appearance.Options.UseFont = True
        Me.SimpleButton61.Location = New System.Drawing.Point(471, 173)
        Me.SimpleButton61.Name = "SimpleButton61"
        Me.SimpleButton61.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton61.TabIndex = 116
        Me.SimpleButton61.Text = "76"
        '
        'SimpleButton62
        '
        Me.SimpleButton62.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton62.Appearance.Options.UseFont = True
        Me.SimpleButton62.Location = New System.Drawing.Point(545, 173)
        Me.SimpleButton62.Name = "SimpleButton62"
        Me.SimpleButton62.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton62.TabIndex = 115
        Me.SimpleButton62.Text = "77"
        '
        'SimpleButton63
        '
        Me.SimpleButton63.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton63.Appearance.Options.UseFont = True
        Me.SimpleButton63.Location = New System.Drawing.Point(619, 173)
        Me.SimpleButton63.Name = "SimpleButton63"
        Me.SimpleButton63.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton63.TabIndex = 114
        Me.SimpleButton63.Text = "78"
        '
        'SimpleButton64
        '
        Me.SimpleButton64.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton64.Appearance.Options.UseFont = True
        Me.SimpleButton64.Location = New System.Drawing.Point(693, 173)
        Me.SimpleButton64.Name = "SimpleButton64"
        Me.SimpleButton64.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton64.TabIndex = 113
        Me.SimpleButton64.Text = "79"
        '
        'SimpleButton65
        '
        Me.SimpleButton65.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton65.Appearance.Options.UseFont = True
        Me.SimpleButton65.Location = New System.Drawing.Point(767, 173)
        Me.SimpleButton65.Name = "SimpleButton65"
        Me.SimpleButton65.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton65.TabIndex = 112
        Me.SimpleButton65.Text = "80"
        '
        'SimpleButton66
        '
        Me.SimpleButton66.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton66.Appearance.Options.UseFont = True
        Me.SimpleButton66.Location = New System.Drawing.Point(841, 173)
        Me.SimpleButton66.Name = "SimpleButton66"
        Me.SimpleButton66.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton66.TabIndex = 111
        Me.SimpleButton66.Text = "81"
        '
        'SimpleButton67
        '
        Me.SimpleButton67.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton67.Appearance.Options.UseFont = True
        Me.SimpleButton67.Location = New System.Drawing.Point(1063, 173)
        Me.SimpleButton67.Name = "SimpleButton67"
        Me.SimpleButton67.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton67.TabIndex = 110
        Me.SimpleButton67.Text = "84"
        '
        'SimpleButton68
        '
        Me.SimpleButton68.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton68.Appearance.Options.UseFont = True
        Me.SimpleButton68.Location = New System.Drawing.Point(989, 173)
        Me.SimpleButton68.Name = "SimpleButton68"
        Me.SimpleButton68.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton68.TabIndex = 109
        Me.SimpleButton68.Text = "83"
        '
        'SimpleButton69
        '
        Me.SimpleButton69.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton69.Appearance.Options.UseFont = True
        Me.SimpleButton69.Location = New System.Drawing.Point(915, 173)
        Me.SimpleButton69.Name = "SimpleButton69"
        Me.SimpleButton69.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton69.TabIndex = 108
        Me.SimpleButton69.Text = "82"
        '
        'SimpleButton70
        '
        Me.SimpleButton70.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton70.Appearance.Options.UseFont = True
        Me.SimpleButton70.Location = New System.Drawing.Point(397, 173)
        Me.SimpleButton70.Name = "SimpleButton70"
        Me.SimpleButton70.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton70.TabIndex = 107
        Me.SimpleButton70.Text = "75"
        '
        'SimpleButton71
        '
        Me.SimpleButton71.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton71.Appearance.Options.UseFont = True
        Me.SimpleButton71.Location = New System.Drawing.Point(323, 173)
        Me.SimpleButton71.Name = "SimpleButton71"
        Me.SimpleButton71.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton71.TabIndex = 106
        Me.SimpleButton71.Text = "74"
        '
        'SimpleButton72
        '
        Me.SimpleButton72.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton72.Appearance.Options.UseFont = True
        Me.SimpleButton72.Location = New System.Drawing.Point(249, 173)
        Me.SimpleButton72.Name = "SimpleButton72"
        Me.SimpleButton72.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton72.TabIndex = 105
        Me.SimpleButton72.Text = "73"
        '
        'SimpleButton73
        '
        Me.SimpleButton73.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton73.Appearance.Options.UseFont = True
        Me.SimpleButton73.Location = New System.Drawing.Point(915, 224)
        Me.SimpleButton73.Name = "SimpleButton73"
        Me.SimpleButton73.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton73.TabIndex = 104
        Me.SimpleButton73.Text = "105"
        '
        'SimpleButton74
        '
        Me.SimpleButton74.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton74.Appearance.Options.UseFont = True
        Me.SimpleButton74.Location = New System.Drawing.Point(841, 224)
        Me.SimpleButton74.Name = "SimpleButton74"
        Me.SimpleButton74.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton74.TabIndex = 103
        Me.SimpleButton74.Text = "104"
        '
        'SimpleButton75
        '
        Me.SimpleButton75.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton75.Appearance.Options.UseFont = True
        Me.SimpleButton75.Location = New System.Drawing.Point(767, 224)
        Me.SimpleButton75.Name = "SimpleButton75"
        Me.SimpleButton75.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton75.TabIndex = 102
        Me.SimpleButton75.Text = "103"
        '
        'SimpleButton76
        '
        Me.SimpleButton76.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton76.Appearance.Options.UseFont = True
        Me.SimpleButton76.Location = New System.Drawing.Point(693, 224)
        Me.SimpleButton76.Name = "SimpleButton76"
        Me.SimpleButton76.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton76.TabIndex = 101
        Me.SimpleButton76.Text = "102"
        '
        'SimpleButton77
        '
        Me.SimpleButton77.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton77.Appearance.Options.UseFont = True
        Me.SimpleButton77.Location = New System.Drawing.Point(619, 224)
        Me.SimpleButton77.Name = "SimpleButton77"
        Me.SimpleButton77.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton77.TabIndex = 100
        Me.SimpleButton77.Text = "101"
        '
        'SimpleButton78
        '
        Me.SimpleButton78.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton78.Appearance.Options.UseFont = True
        Me.SimpleButton78.Location = New System.Drawing.Point(545, 224)
        Me.SimpleButton78.Name = "SimpleButton78"
        Me.SimpleButton78.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton78.TabIndex = 99
        Me.SimpleButton78.Text = "100"
        '
        'SimpleButton79
        '
        Me.SimpleButton79.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton79.Appearance.Options.UseFont = True
        Me.SimpleButton79.Location = New System.Drawing.Point(471, 224)
        Me.SimpleButton79.Name = "SimpleButton79"
        Me.SimpleButton79.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton79.TabIndex = 98
        Me.SimpleButton79.Text = "99"
        '
        'SimpleButton80
        '
        Me.SimpleButton80.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton80.Appearance.Options.UseFont = True
        Me.SimpleButton80.Location = New System.Drawing.Point(397, 224)
        Me.SimpleButton80.Name = "SimpleButton80"
        Me.SimpleButton80.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton80.TabIndex = 97
        Me.SimpleButton80.Text = "98"
        '
        'SimpleButton81
        '
        Me.SimpleButton81.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton81.Appearance.Options.UseFont = True
        Me.SimpleButton81.Location = New System.Drawing.Point(323, 224)
        Me.SimpleButton81.Name = "SimpleButton81"
        Me.SimpleButton81.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton81.TabIndex = 96
        Me.SimpleButton81.Text = "97"
        '
        'SimpleButton82
        '
        Me.SimpleButton82.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton82.Appearance.Options.UseFont = True
        Me.SimpleButton82.Location = New System.Drawing.Point(249, 224)
        Me.SimpleButton82.Name = "SimpleButton82"
        Me.SimpleButton82.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton82.TabIndex = 95
        Me.SimpleButton82.Text = "96"
        '
        'SimpleButton83
        '
        Me.SimpleButton83.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton83.Appearance.Options.UseFont = True
        Me.SimpleButton83.Location = New System.Drawing.Point(175, 224)
        Me.SimpleButton83.Name = "SimpleButton83"
        Me.SimpleButton83.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton83.TabIndex = 94
        Me.SimpleButton83.Text = "95"
        '
        'SimpleButton84
        '
        Me.SimpleButton84.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton84.Appearance.Options.UseFont = True
        Me.SimpleButton84.Location = New System.Drawing.Point(101, 224)
        Me.SimpleButton84.Name = "SimpleButton84"
        Me.SimpleButton84.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton84.TabIndex = 93
        Me.SimpleButton84.Text = "94"
        '
        'SimpleButton85
        '
        Me.SimpleButton85.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton85.Appearance.Options.UseFont = True
        Me.SimpleButton85.Location = New System.Drawing.Point(27, 224)
        Me.SimpleButton85.Name = "SimpleButton85"
        Me.SimpleButton85.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton85.TabIndex = 92
        Me.SimpleButton85.Text = "93"
        '
        'SimpleButton86
        '
        Me.SimpleButton86.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton86.Appearance.Options.UseFont = True
        Me.SimpleButton86.Location = New System.Drawing.Point(1654, 173)
        Me.SimpleButton86.Name = "SimpleButton86"
        Me.SimpleButton86.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton86.TabIndex = 91
        Me.SimpleButton86.Text = "92"
        '
        'SimpleButton87
        '
        Me.SimpleButton87.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton87.Appearance.Options.UseFont = True
        Me.SimpleButton87.Location = New System.Drawing.Point(1581, 173)
        Me.SimpleButton87.Name = "SimpleButton87"
        Me.SimpleButton87.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton87.TabIndex = 90
        Me.SimpleButton87.Text = "91"
        '
        'SimpleButton88
        '
        Me.SimpleButton88.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.[Bold])
        Me.SimpleButton88.Appearance.Options.UseFont = True
        Me.SimpleButton88.Location = New System.Drawing.Point(1285, 20)
        Me.SimpleButton88.Name = "SimpleButton88"
    End Sub

End Class
