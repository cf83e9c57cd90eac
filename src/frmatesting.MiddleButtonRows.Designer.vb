Partial Class frmatesting
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.SimpleButton160.Location = New System.Drawing.Point(1211, 529)
        Me.SimpleButton160.Name = "SimpleButton160"
        Me.SimpleButton160.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton160.TabIndex = 277
        Me.SimpleButton160.Text = "256"
        '
        'SimpleButton161
        '
        Me.SimpleButton161.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton161.Appearance.Options.UseFont = True
        Me.SimpleButton161.Location = New System.Drawing.Point(1211, 478)
        Me.SimpleButton161.Name = "SimpleButton161"
        Me.SimpleButton161.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton161.TabIndex = 276
        Me.SimpleButton161.Text = "233"
        '
        'SimpleButton162
        '
        Me.SimpleButton162.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton162.Appearance.Options.UseFont = True
        Me.SimpleButton162.Location = New System.Drawing.Point(1137, 478)
        Me.SimpleButton162.Name = "SimpleButton162"
        Me.SimpleButton162.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton162.TabIndex = 275
        Me.SimpleButton162.Text = "232"
        '
        'SimpleButton163
        '
        Me.SimpleButton163.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton163.Appearance.Options.UseFont = True
        Me.SimpleButton163.Location = New System.Drawing.Point(471, 478)
        Me.SimpleButton163.Name = "SimpleButton163"
        Me.SimpleButton163.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton163.TabIndex = 274
        Me.SimpleButton163.Text = "223"
        '
        'SimpleButton164
        '
        Me.SimpleButton164.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton164.Appearance.Options.UseFont = True
        Me.SimpleButton164.Location = New System.Drawing.Point(545, 478)
        Me.SimpleButton164.Name = "SimpleButton164"
        Me.SimpleButton164.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton164.TabIndex = 273
        Me.SimpleButton164.Text = "224"
        '
        'SimpleButton165
        '
        Me.SimpleButton165.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton165.Appearance.Options.UseFont = True
        Me.SimpleButton165.Location = New System.Drawing.Point(619, 478)
        Me.SimpleButton165.Name = "SimpleButton165"
        Me.SimpleButton165.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton165.TabIndex = 272
        Me.SimpleButton165.Text = "225"
        '
        'SimpleButton166
        '
        Me.SimpleButton166.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton166.Appearance.Options.UseFont = True
        Me.SimpleButton166.Location = New System.Drawing.Point(693, 478)
        Me.SimpleButton166.Name = "SimpleButton166"
        Me.SimpleButton166.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton166.TabIndex = 271
        Me.SimpleButton166.Text = "226"
        '
        'SimpleButton167
        '
        Me.SimpleButton167.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton167.Appearance.Options.UseFont = True
        Me.SimpleButton167.Location = New System.Drawing.Point(767, 478)
        Me.SimpleButton167.Name = "SimpleButton167"
        Me.SimpleButton167.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton167.TabIndex = 270
        Me.SimpleButton167.Text = "227"
        '
        'SimpleButton168
        '
        Me.SimpleButton168.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton168.Appearance.Options.UseFont = True
        Me.SimpleButton168.Location = New System.Drawing.Point(841, 478)
        Me.SimpleButton168.Name = "SimpleButton168"
        Me.SimpleButton168.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton168.TabIndex = 269
        Me.SimpleButton168.Text = "228"
        '
        'SimpleButton169
        '
        Me.SimpleButton169.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton169.Appearance.Options.UseFont = True
        Me.SimpleButton169.Location = New System.Drawing.Point(1063, 478)
        Me.SimpleButton169.Name = "SimpleButton169"
        Me.SimpleButton169.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton169.TabIndex = 268
        Me.SimpleButton169.Text = "231"
        '
        'SimpleButton170
        '
        Me.SimpleButton170.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton170.Appearance.Options.UseFont = True
        Me.SimpleButton170.Location = New System.Drawing.Point(989, 478)
        Me.SimpleButton170.Name = "SimpleButton170"
        Me.SimpleButton170.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton170.TabIndex = 267
        Me.SimpleButton170.Text = "230"
        '
        'SimpleButton171
        '
        Me.SimpleButton171.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton171.Appearance.Options.UseFont = True
        Me.SimpleButton171.Location = New System.Drawing.Point(915, 478)
        Me.SimpleButton171.Name = "SimpleButton171"
        Me.SimpleButton171.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton171.TabIndex = 266
        Me.SimpleButton171.Text = "229"
        '
        'SimpleButton172
        '
        Me.SimpleButton172.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton172.Appearance.Options.UseFont = True
        Me.SimpleButton172.Location = New System.Drawing.Point(397, 478)
        Me.SimpleButton172.Name = "SimpleButton172"
        Me.SimpleButton172.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton172.TabIndex = 265
        Me.SimpleButton172.Text = "222"
        '
        'SimpleButton173
        '
        Me.SimpleButton173.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton173.Appearance.Options.UseFont = True
        Me.SimpleButton173.Location = New System.Drawing.Point(323, 478)
        Me.SimpleButton173.Name = "SimpleButton173"
        Me.SimpleButton173.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton173.TabIndex = 264
        Me.SimpleButton173.Text = "221"
        '
        'SimpleButton174
        '
        Me.SimpleButton174.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton174.Appearance.Options.UseFont = True
        Me.SimpleButton174.Location = New System.Drawing.Point(249, 478)
        Me.SimpleButton174.Name = "SimpleButton174"
        Me.SimpleButton174.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton174.TabIndex = 263
        Me.SimpleButton174.Text = "220"
        '
        'SimpleButton175
        '
        Me.SimpleButton175.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton175.Appearance.Options.UseFont = True
        Me.SimpleButton175.Location = New System.Drawing.Point(915, 529)
        Me.SimpleButton175.Name = "SimpleButton175"
        Me.SimpleButton175.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton175.TabIndex = 262
        Me.SimpleButton175.Text = "252"
        '
        'SimpleButton176
        '
        Me.SimpleButton176.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton176.Appearance.Options.UseFont = True
        Me.SimpleButton176.Location = New System.Drawing.Point(841, 529)
        Me.SimpleButton176.Name = "SimpleButton176"
        Me.SimpleButton176.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton176.TabIndex = 261
        Me.SimpleButton176.Text = "251"
        '
        'SimpleButton177
        '
        Me.SimpleButton177.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton177.Appearance.Options.UseFont = True
        Me.SimpleButton177.Location = New System.Drawing.Point(767, 529)
        Me.SimpleButton177.Name = "SimpleButton177"
        Me.SimpleButton177.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton177.TabIndex = 260
        Me.SimpleButton177.Text = "250"
        '
        'SimpleButton178
        '
        Me.SimpleButton178.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton178.Appearance.Options.UseFont = True
        Me.SimpleButton178.Location = New System.Drawing.Point(693, 529)
        Me.SimpleButton178.Name = "SimpleButton178"
        Me.SimpleButton178.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton178.TabIndex = 259
        Me.SimpleButton178.Text = "249"
        '
        'SimpleButton179
        '
        Me.SimpleButton179.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton179.Appearance.Options.UseFont = True
        Me.SimpleButton179.Location = New System.Drawing.Point(619, 529)
        Me.SimpleButton179.Name = "SimpleButton179"
        Me.SimpleButton179.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton179.TabIndex = 258
        Me.SimpleButton179.Text = "248"
        '
        'SimpleButton180
        '
        Me.SimpleButton180.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton180.Appearance.Options.UseFont = True
        Me.SimpleButton180.Location = New System.Drawing.Point(545, 529)
        Me.SimpleButton180.Name = "SimpleButton180"
        Me.SimpleButton180.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton180.TabIndex = 257
        Me.SimpleButton180.Text = "247"
        '
        'SimpleButton181
        '
        Me.SimpleButton181.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton181.Appearance.Options.UseFont = True
        Me.SimpleButton181.Location = New System.Drawing.Point(471, 529)
        Me.SimpleButton181.Name = "SimpleButton181"
        Me.SimpleButton181.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton181.TabIndex = 256
        Me.SimpleButton181.Text = "246"
        '
        'SimpleButton182
        '
        Me.SimpleButton182.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton182.Appearance.Options.UseFont = True
        Me.SimpleButton182.Location = New System.Drawing.Point(397, 529)
        Me.SimpleButton182.Name = "SimpleButton182"
        Me.SimpleButton182.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton182.TabIndex = 255
        Me.SimpleButton182.Text = "245"
        '
        'SimpleButton183
        '
        Me.SimpleButton183.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton183.Appearance.Options.UseFont = True
        Me.SimpleButton183.Location = New System.Drawing.Point(323, 529)
        Me.SimpleButton183.Name = "SimpleButton183"
        Me.SimpleButton183.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton183.TabIndex = 254
        Me.SimpleButton183.Text = "244"
        '
        'SimpleButton184
        '
        Me.SimpleButton184.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton184.Appearance.Options.UseFont = True
        Me.SimpleButton184.Location = New System.Drawing.Point(249, 529)
        Me.SimpleButton184.Name = "SimpleButton184"
        Me.SimpleButton184.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton184.TabIndex = 253
        Me.SimpleButton184.Text = "243"
        '
        'SimpleButton185
        '
        Me.SimpleButton185.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton185.Appearance.Options.UseFont = True
        Me.SimpleButton185.Location = New System.Drawing.Point(175, 529)
        Me.SimpleButton185.Name = "SimpleButton185"
        Me.SimpleButton185.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton185.TabIndex = 252
        Me.SimpleButton185.Text = "242"
        '
        'SimpleButton186
        '
        Me.SimpleButton186.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton186.Appearance.Options.UseFont = True
        Me.SimpleButton186.Location = New System.Drawing.Point(101, 529)
        Me.SimpleButton186.Name = "SimpleButton186"
        Me.SimpleButton186.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton186.TabIndex = 251
        Me.SimpleButton186.Text = "241"
        '
        'SimpleButton187
        '
        Me.SimpleButton187.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton187.Appearance.Options.UseFont = True
        Me.SimpleButton187.Location = New System.Drawing.Point(27, 529)
        Me.SimpleButton187.Name = "SimpleButton187"
        Me.SimpleButton187.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton187.TabIndex = 250
        Me.SimpleButton187.Text = "240"
        '
        'SimpleButton188
        '
        Me.SimpleButton188.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton188.Appearance.Options.UseFont = True
        Me.SimpleButton188.Location = New System.Drawing.Point(1654, 478)
        Me.SimpleButton188.Name = "SimpleButton188"
        Me.SimpleButton188.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton188.TabIndex = 249
        Me.SimpleButton188.Text = "239"
        '
        'SimpleButton189
        '
        Me.SimpleButton189.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton189.Appearance.Options.UseFont = True
        Me.SimpleButton189.Location = New System.Drawing.Point(1581, 478)
        Me.SimpleButton189.Name = "SimpleButton189"
        Me.SimpleButton189.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton189.TabIndex = 248
        Me.SimpleButton189.Text = "238"
        '
        'SimpleButton190
        '
        Me.SimpleButton190.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton190.Appearance.Options.UseFont = True
        Me.SimpleButton190.Location = New System.Drawing.Point(249, 427)
        Me.SimpleButton190.Name = "SimpleButton190"
        Me.SimpleButton190.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton190.TabIndex = 247
        Me.SimpleButton190.Text = "188"
        '
        'SimpleButton191
        '
        Me.SimpleButton191.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton191.Appearance.Options.UseFont = True
        Me.SimpleButton191.Location = New System.Drawing.Point(175, 427)
        Me.SimpleButton191.Name = "SimpleButton191"
        Me.SimpleButton191.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton191.TabIndex = 246
        Me.SimpleButton191.Text = "187"
        '
        'SimpleButton192
        '
        Me.SimpleButton192.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton192.Appearance.Options.UseFont = True
        Me.SimpleButton192.Location = New System.Drawing.Point(1211, 376)
        Me.SimpleButton192.Name = "SimpleButton192"
        Me.SimpleButton192.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton192.TabIndex = 245
        Me.SimpleButton192.Text = "178"
        '
        'SimpleButton193
        '
        Me.SimpleButton193.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton193.Appearance.Options.UseFont = True
        Me.SimpleButton193.Location = New System.Drawing.Point(1285, 376)
        Me.SimpleButton193.Name = "SimpleButton193"
        Me.SimpleButton193.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton193.TabIndex = 244
        Me.SimpleButton193.Text = "179"
        '
        'SimpleButton194
        '
        Me.SimpleButton194.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton194.Appearance.Options.UseFont = True
        Me.SimpleButton194.Location = New System.Drawing.Point(1359, 376)
        Me.SimpleButton194.Name = "SimpleButton194"
        Me.SimpleButton194.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton194.TabIndex = 243
        Me.SimpleButton194.Text = "180"
        '
        'SimpleButton195
        '
        Me.SimpleButton195.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton195.Appearance.Options.UseFont = True
        Me.SimpleButton195.Location = New System.Drawing.Point(1433, 376)
        Me.SimpleButton195.Name = "SimpleButton195"
        Me.SimpleButton195.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton195.TabIndex = 242
        Me.SimpleButton195.Text = "181"
        '
        'SimpleButton196
        '
        Me.SimpleButton196.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton196.Appearance.Options.UseFont = True
        Me.SimpleButton196.Location = New System.Drawing.Point(1507, 376)
        Me.SimpleButton196.Name = "SimpleButton196"
        Me.SimpleButton196.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton196.TabIndex = 241
        Me.SimpleButton196.Text = "182"
        '
        'SimpleButton197
        '
        Me.SimpleButton197.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton197.Appearance.Options.UseFont = True
        Me.SimpleButton197.Location = New System.Drawing.Point(1581, 376)
        Me.SimpleButton197.Name = "SimpleButton197"
        Me.SimpleButton197.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton197.TabIndex = 240
        Me.SimpleButton197.Text = "183"
        '
        'SimpleButton198
        '
        Me.SimpleButton198.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton198.Appearance.Options.UseFont = True
        Me.SimpleButton198.Location = New System.Drawing.Point(101, 427)
        Me.SimpleButton198.Name = "SimpleButton198"
        Me.SimpleButton198.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton198.TabIndex = 239
        Me.SimpleButton198.Text = "186"
        '
        'SimpleButton199
        '
        Me.SimpleButton199.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton199.Appearance.Options.UseFont = True
        Me.SimpleButton199.Location = New System.Drawing.Point(27, 427)
        Me.SimpleButton199.Name = "SimpleButton199"
        Me.SimpleButton199.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton199.TabIndex = 238
        Me.SimpleButton199.Text = "185"
        '
        'SimpleButton200
        '
        Me.SimpleButton200.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton200.Appearance.Options.UseFont = True
        Me.SimpleButton200.Location = New System.Drawing.Point(1654, 376)
        Me.SimpleButton200.Name = "SimpleButton200"
        Me.SimpleButton200.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton200.TabIndex = 237
        Me.SimpleButton200.Text = "184"
        '
        'SimpleButton201
        '
        Me.SimpleButton201.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton201.Appearance.Options.UseFont = True
        Me.SimpleButton201.Location = New System.Drawing.Point(1137, 376)
        Me.SimpleButton201.Name = "SimpleButton201"
        Me.SimpleButton201.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton201.TabIndex = 236
        Me.SimpleButton201.Text = "177"
        '
        'SimpleButton202
        '
        Me.SimpleButton202.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton202.Appearance.Options.UseFont = True
        Me.SimpleButton202.Location = New System.Drawing.Point(1063, 376)
        Me.SimpleButton202.Name = "SimpleButton202"
        Me.SimpleButton202.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton202.TabIndex = 235
        Me.SimpleButton202.Text = "176"
        '
        'SimpleButton203
        '
        Me.SimpleButton203.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton203.Appearance.Options.UseFont = True
        Me.SimpleButton203.Location = New System.Drawing.Point(989, 376)
        Me.SimpleButton203.Name = "SimpleButton203"
        Me.SimpleButton203.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton203.TabIndex = 234
        Me.SimpleButton203.Text = "175"
        '
        'SimpleButton204
        '
        Me.SimpleButton204.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton204.Appearance.Options.UseFont = True
        Me.SimpleButton204.Location = New System.Drawing.Point(1654, 427)
        Me.SimpleButton204.Name = "SimpleButton204"
        Me.SimpleButton204.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton204.TabIndex = 233
        Me.SimpleButton204.Text = "216"
        '
        'SimpleButton205
        '
        Me.SimpleButton205.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton205.Appearance.Options.UseFont = True
        Me.SimpleButton205.Location = New System.Drawing.Point(1581, 427)
        Me.SimpleButton205.Name = "SimpleButton205"
        Me.SimpleButton205.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton205.TabIndex = 232
        Me.SimpleButton205.Text = "215"
        '
        'SimpleButton206
        '
        Me.SimpleButton206.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton206.Appearance.Options.UseFont = True
        Me.SimpleButton206.Location = New System.Drawing.Point(1507, 427)
        Me.SimpleButton206.Name = "SimpleButton206"
        Me.SimpleButton206.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton206.TabIndex = 231
        Me.SimpleButton206.Text = "214"
        '
        'SimpleButton207
        '
        Me.SimpleButton207.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton207.Appearance.Options.UseFont = True
        Me.SimpleButton207.Location = New System.Drawing.Point(1433, 427)
        Me.SimpleButton207.Name = "SimpleButton207"
        Me.SimpleButton207.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton207.TabIndex = 230
        Me.SimpleButton207.Text = "213"
        '
        'SimpleButton208
        '
        Me.SimpleButton208.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton208.Appearance.Options.UseFont = True
        Me.SimpleButton208.Location = New System.Drawing.Point(1359, 427)
        Me.SimpleButton208.Name = "SimpleButton208"
        Me.SimpleButton208.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton208.TabIndex = 229
        Me.SimpleButton208.Text = "212"
        '
        'SimpleButton209
        '
        Me.SimpleButton209.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton209.Appearance.Options.UseFont = True
        Me.SimpleButton209.Location = New System.Drawing.Point(1285, 427)
        Me.SimpleButton209.Name = "SimpleButton209"
        Me.SimpleButton209.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton209.TabIndex = 228
        Me.SimpleButton209.Text = "211"
        '
        'SimpleButton210
        '
        Me.SimpleButton210.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton210.Appearance.Options.UseFont = True
        Me.SimpleButton210.Location = New System.Drawing.Point(1211, 427)
        Me.SimpleButton210.Name = "SimpleButton210"
        Me.SimpleButton210.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton210.TabIndex = 227
        Me.SimpleButton210.Text = "210"
        '
        'SimpleButton211
        '
        Me.SimpleButton211.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton211.Appearance.Options.UseFont = True
        Me.SimpleButton211.Location = New System.Drawing.Point(1137, 427)
        Me.SimpleButton211.Name = "SimpleButton211"
        Me.SimpleButton211.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton211.TabIndex = 226
        Me.SimpleButton211.Text = "200"
        '
        'SimpleButton212
        '
        Me.SimpleButton212.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton212.Appearance.Options.UseFont = True
        Me.SimpleButton212.Location = New System.Drawing.Point(1063, 427)
        Me.SimpleButton212.Name = "SimpleButton212"
        Me.SimpleButton212.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton212.TabIndex = 225
        Me.SimpleButton212.Text = "199"
        '
        'SimpleButton213
        '
        Me.SimpleButton213.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton213.Appearance.Options.UseFont = True
        Me.SimpleButton213.Location = New System.Drawing.Point(989, 427)
        Me.SimpleButton213.Name = "SimpleButton213"
        Me.SimpleButton213.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton213.TabIndex = 224
        Me.SimpleButton213.Text = "198"
        '
        'SimpleButton214
        '
        Me.SimpleButton214.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton214.Appearance.Options.UseFont = True
        Me.SimpleButton214.Location = New System.Drawing.Point(915, 427)
        Me.SimpleButton214.Name = "SimpleButton214"
        Me.SimpleButton214.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton214.TabIndex = 223
        Me.SimpleButton214.Text = "197"
        '
        'SimpleButton215
        '
        Me.SimpleButton215.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton215.Appearance.Options.UseFont = True
        Me.SimpleButton215.Location = New System.Drawing.Point(841, 427)
        Me.SimpleButton215.Name = "SimpleButton215"
        Me.SimpleButton215.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton215.TabIndex = 222
        Me.SimpleButton215.Text = "196"
        '
        'SimpleButton216
        '
        Me.SimpleButton216.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton216.Appearance.Options.UseFont = True
        Me.SimpleButton216.Location = New System.Drawing.Point(767, 427)
        Me.SimpleButton216.Name = "SimpleButton216"
        Me.SimpleButton216.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton216.TabIndex = 221
        Me.SimpleButton216.Text = "195"
        '
        'SimpleButton217
        '
        Me.SimpleButton217.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton217.Appearance.Options.UseFont = True
        Me.SimpleButton217.Location = New System.Drawing.Point(693, 427)
        Me.SimpleButton217.Name = "SimpleButton217"
        Me.SimpleButton217.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton217.TabIndex = 220
        Me.SimpleButton217.Text = "194"
        '
        'SimpleButton218
        '
        Me.SimpleButton218.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton218.Appearance.Options.UseFont = True
        Me.SimpleButton218.Location = New System.Drawing.Point(619, 427)
        Me.SimpleButton218.Name = "SimpleButton218"
        Me.SimpleButton218.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton218.TabIndex = 219
        Me.SimpleButton218.Text = "193"
        '
        'SimpleButton219
        '
        Me.SimpleButton219.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton219.Appearance.Options.UseFont = True
        Me.SimpleButton219.Location = New System.Drawing.Point(989, 325)
        Me.SimpleButton219.Name = "SimpleButton219"
        Me.SimpleButton219.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton219.TabIndex = 218
        Me.SimpleButton219.Text = "152"
        '
        'SimpleButton220
        '
        Me.SimpleButton220.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton220.Appearance.Options.UseFont = True
        Me.SimpleButton220.Location = New System.Drawing.Point(915, 325)
        Me.SimpleButton220.Name = "SimpleButton220"
        Me.SimpleButton220.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton220.TabIndex = 217
        Me.SimpleButton220.Text = "151"
        '
        'SimpleButton221
        '
        Me.SimpleButton221.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton221.Appearance.Options.UseFont = True
        Me.SimpleButton221.Location = New System.Drawing.Point(249, 325)
        Me.SimpleButton221.Name = "SimpleButton221"
        Me.SimpleButton221.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton221.TabIndex = 216
        Me.SimpleButton221.Text = "142"
        '
        'SimpleButton222
        '
        Me.SimpleButton222.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton222.Appearance.Options.UseFont = True
        Me.SimpleButton222.Location = New System.Drawing.Point(323, 325)
        Me.SimpleButton222.Name = "SimpleButton222"
        Me.SimpleButton222.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton222.TabIndex = 215
        Me.SimpleButton222.Text = "143"
        '
        'SimpleButton223
        '
        Me.SimpleButton223.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton223.Appearance.Options.UseFont = True
        Me.SimpleButton223.Location = New System.Drawing.Point(397, 325)
        Me.SimpleButton223.Name = "SimpleButton223"
        Me.SimpleButton223.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton223.TabIndex = 214
        Me.SimpleButton223.Text = "144"
        '
        'SimpleButton224
        '
        Me.SimpleButton224.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton224.Appearance.Options.UseFont = True
        Me.SimpleButton224.Location = New System.Drawing.Point(471, 325)
        Me.SimpleButton224.Name = "SimpleButton224"
        Me.SimpleButton224.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton224.TabIndex = 213
        Me.SimpleButton224.Text = "145"
        '
        'SimpleButton225
        '
        Me.SimpleButton225.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton225.Appearance.Options.UseFont = True
        Me.SimpleButton225.Location = New System.Drawing.Point(545, 325)
        Me.SimpleButton225.Name = "SimpleButton225"
        Me.SimpleButton225.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton225.TabIndex = 212
        Me.SimpleButton225.Text = "146"
        '
        'SimpleButton226
        '
        Me.SimpleButton226.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton226.Appearance.Options.UseFont = True
        Me.SimpleButton226.Location = New System.Drawing.Point(619, 325)
        Me.SimpleButton226.Name = "SimpleButton226"
        Me.SimpleButton226.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton226.TabIndex = 211
        Me.SimpleButton226.Text = "147"
        '
        'SimpleButton227
        '
        Me.SimpleButton227.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton227.Appearance.Options.UseFont = True
        Me.SimpleButton227.Location = New System.Drawing.Point(841, 325)
        Me.SimpleButton227.Name = "SimpleButton227"
        Me.SimpleButton227.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton227.TabIndex = 210
        Me.SimpleButton227.Text = "150"
        '
        'SimpleButton228
        '
        Me.SimpleButton228.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton228.Appearance.Options.UseFont = True
        Me.SimpleButton228.Location = New System.Drawing.Point(767, 325)
        Me.SimpleButton228.Name = "SimpleButton228"
        Me.SimpleButton228.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton228.TabIndex = 209
        Me.SimpleButton228.Text = "149"
        '
        'SimpleButton229
        '
        Me.SimpleButton229.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton229.Appearance.Options.UseFont = True
        Me.SimpleButton229.Location = New System.Drawing.Point(693, 325)
        Me.SimpleButton229.Name = "SimpleButton229"
        Me.SimpleButton229.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton229.TabIndex = 208
        Me.SimpleButton229.Text = "148"
        '
        'SimpleButton230
        '
        Me.SimpleButton230.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton230.Appearance.Options.UseFont = True
        Me.SimpleButton230.Location = New System.Drawing.Point(175, 325)
        Me.SimpleButton230.Name = "SimpleButton230"
        Me.SimpleButton230.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton230.TabIndex = 207
        Me.SimpleButton230.Text = "141"
        '
        'SimpleButton231
        '
        Me.SimpleButton231.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton231.Appearance.Options.UseFont = True
        Me.SimpleButton231.Location = New System.Drawing.Point(101, 325)
        Me.SimpleButton231.Name = "SimpleButton231"
        Me.SimpleButton231.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton231.TabIndex = 206
        Me.SimpleButton231.Text = "140"
        '
        'SimpleButton232
        '
        Me.SimpleButton232.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton232.Appearance.Options.UseFont = True
        Me.SimpleButton232.Location = New System.Drawing.Point(27, 325)
        Me.SimpleButton232.Name = "SimpleButton232"
        Me.SimpleButton232.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton232.TabIndex = 205
        Me.SimpleButton232.Text = "139"
        '
        'SimpleButton233
        '
        Me.SimpleButton233.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton233.Appearance.Options.UseFont = True
        Me.SimpleButton233.Location = New System.Drawing.Point(693, 376)
        Me.SimpleButton233.Name = "SimpleButton233"
        Me.SimpleButton233.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton233.TabIndex = 204
        Me.SimpleButton233.Text = "171"
        '
        'SimpleButton234
        '
        Me.SimpleButton234.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton234.Appearance.Options.UseFont = True
        Me.SimpleButton234.Location = New System.Drawing.Point(619, 376)
        Me.SimpleButton234.Name = "SimpleButton234"
        Me.SimpleButton234.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton234.TabIndex = 203
        Me.SimpleButton234.Text = "170"
        '
        'SimpleButton235
        '
        Me.SimpleButton235.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton235.Appearance.Options.UseFont = True
        Me.SimpleButton235.Location = New System.Drawing.Point(545, 376)
        Me.SimpleButton235.Name = "SimpleButton235"
        Me.SimpleButton235.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton235.TabIndex = 202
        Me.SimpleButton235.Text = "169"
        '
        'SimpleButton236
        '
        Me.SimpleButton236.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton236.Appearance.Options.UseFont = True
        Me.SimpleButton236.Location = New System.Drawing.Point(471, 376)
        Me.SimpleButton236.Name = "SimpleButton236"
        Me.SimpleButton236.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton236.TabIndex = 201
        Me.SimpleButton236.Text = "168"
        '
        'SimpleButton237
        '
        Me.SimpleButton237.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton237.Appearance.Options.UseFont = True
        Me.SimpleButton237.Location = New System.Drawing.Point(397, 376)
        Me.SimpleButton237.Name = "SimpleButton237"
        Me.SimpleButton237.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton237.TabIndex = 200
        Me.SimpleButton237.Text = "167"
        '
        'SimpleButton238
        '
        Me.SimpleButton238.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton238.Appearance.Options.UseFont = True
        Me.SimpleButton238.Location = New System.Drawing.Point(323, 376)
        Me.SimpleButton238.Name = "SimpleButton238"
        Me.SimpleButton238.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton238.TabIndex = 199
        Me.SimpleButton238.Text = "166"
        '
        'SimpleButton239
        '
        Me.SimpleButton239.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton239.Appearance.Options.UseFont = True
        Me.SimpleButton239.Location = New System.Drawing.Point(249, 376)
        Me.SimpleButton239.Name = "SimpleButton239"
        Me.SimpleButton239.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton239.TabIndex = 198
        Me.SimpleButton239.Text = "165"
        '
        'SimpleButton240
        '
        Me.SimpleButton240.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton240.Appearance.Options.UseFont = True
        Me.SimpleButton240.Location = New System.Drawing.Point(175, 376)
        Me.SimpleButton240.Name = "SimpleButton240"
        Me.SimpleButton240.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton240.TabIndex = 197
        Me.SimpleButton240.Text = "164"
        '
        'SimpleButton241
        '
        Me.SimpleButton241.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton241.Appearance.Options.UseFont = True
        Me.SimpleButton241.Location = New System.Drawing.Point(101, 376)
        Me.SimpleButton241.Name = "SimpleButton241"
        Me.SimpleButton241.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton241.TabIndex = 196
        Me.SimpleButton241.Text = "163"
        '
        'SimpleButton242
        '
        Me.SimpleButton242.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton242.Appearance.Options.UseFont = True
        Me.SimpleButton242.Location = New System.Drawing.Point(27, 376)
        Me.SimpleButton242.Name = "SimpleButton242"
        Me.SimpleButton242.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton242.TabIndex = 195
        Me.SimpleButton242.Text = "162"
        '
        'SimpleButton243
        '
        Me.SimpleButton243.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton243.Appearance.Options.UseFont = True
        Me.SimpleButton243.Location = New System.Drawing.Point(1654, 328)
        Me.SimpleButton243.Name = "SimpleButton243"
        Me.SimpleButton243.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton243.TabIndex = 194
        Me.SimpleButton243.Text = "161"
        '
        'SimpleButton244
        '
        Me.SimpleButton244.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton244.Appearance.Options.UseFont = True
        Me.SimpleButton244.Location = New System.Drawing.Point(1581, 325)
        Me.SimpleButton244.Name = "SimpleButton244"
        Me.SimpleButton244.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton244.TabIndex = 193
        Me.SimpleButton244.Text = "160"
        '
        'SimpleButton245
        '
        Me.SimpleButton245.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton245.Appearance.Options.UseFont = True
        Me.SimpleButton245.Location = New System.Drawing.Point(1507, 325)
        Me.SimpleButton245.Name = "SimpleButton245"
        Me.SimpleButton245.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton245.TabIndex = 192
        Me.SimpleButton245.Text = "159"
        '
        'SimpleButton246
        '
        Me.SimpleButton246.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton246.Appearance.Options.UseFont = True
        Me.SimpleButton246.Location = New System.Drawing.Point(1433, 325)
        Me.SimpleButton246.Name = "SimpleButton246"
        Me.SimpleButton246.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton246.TabIndex = 191
        Me.SimpleButton246.Text = "158"
        '
        'SimpleButton247
        '
        Me.SimpleButton247.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton247.Appearance.Options.UseFont = True
        Me.SimpleButton247.Location = New System.Drawing.Point(1359, 325)
        Me.SimpleButton247.Name = "SimpleButton247"
        Me.SimpleButton247.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton247.TabIndex = 190
        Me.SimpleButton247.Text = "157"
        '
        'SimpleButton248
        '
        Me.SimpleButton248.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton248.Appearance.Options.UseFont = True
        Me.SimpleButton248.Location = New System.Drawing.Point(989, 682)
        Me.SimpleButton248.Name = "SimpleButton248"
        Me.SimpleButton248.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton248.TabIndex = 373
        Me.SimpleButton248.Text = "330"
        '
        'SimpleButton249
        '
        Me.SimpleButton249.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton249.Appearance.Options.UseFont = True
        Me.SimpleButton249.Location = New System.Drawing.Point(1063, 682)
        Me.SimpleButton249.Name = "SimpleButton249"
        Me.SimpleButton249.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton249.TabIndex = 372
        Me.SimpleButton249.Text = "331"
        '
        'SimpleButton250
        '
        Me.SimpleButton250.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton250.Appearance.Options.UseFont = True
        Me.SimpleButton250.Location = New System.Drawing.Point(1137, 682)
        Me.SimpleButton250.Name = "SimpleButton250"
        Me.SimpleButton250.Size = New System.Drawing.Size(67, 43)
        Me.SimpleButton250.TabIndex = 371
        Me.SimpleButton250.Text = "332"
        '
        'SimpleButton251
        '
        Me.SimpleButton251.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton251.Appearance.Options.UseFont = True
        Me.SimpleButton251.Location = New System.Drawing.Point(1433, 682)
        Me.SimpleButton251.Name = "SimpleButton251"
        Me.SimpleButton251.Size = New System.Drawing.Size(67, 43)

    End Sub

End Class
