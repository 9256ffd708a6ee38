Partial Class Form1

    ' Layout part 29: the first half of what parts 29 and 30 configure (TabPage3's button
    ' column, TabPage2, TabPage11 and TabPage5); part 30 configures TabPage1.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart29()
        Me.Label33.Location = New System.Drawing.Point(559, 449)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(89, 12)
        Me.Label33.TabIndex = 37
        Me.Label33.Text = "0D-3D对照号码:"
        '
        'Button83
        '
        Me.Button83.Location = New System.Drawing.Point(557, 214)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(86, 23)
        Me.Button83.TabIndex = 57
        Me.Button83.Text = "标记选中行"
        Me.Button83.UseVisualStyleBackColor = True
        '
        'Button82
        '
        Me.Button82.Location = New System.Drawing.Point(557, 237)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(86, 23)
        Me.Button82.TabIndex = 58
        Me.Button82.Text = "取消全部标记"
        Me.Button82.UseVisualStyleBackColor = True
        '
        'Button78
        '
        Me.Button78.Location = New System.Drawing.Point(557, 191)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(86, 23)
        Me.Button78.TabIndex = 56
        Me.Button78.Text = "全部标记"
        Me.Button78.UseVisualStyleBackColor = True
        '
        'Button79
        '
        Me.Button79.Location = New System.Drawing.Point(793, 505)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(38, 23)
        Me.Button79.TabIndex = 61
        Me.Button79.Text = "保存"
        Me.Button79.UseVisualStyleBackColor = True
        '
        'Button80
        '
        Me.Button80.Location = New System.Drawing.Point(658, 505)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(47, 23)
        Me.Button80.TabIndex = 60
        Me.Button80.Text = "复制"
        Me.Button80.UseVisualStyleBackColor = True
        '
        'Button81
        '
        Me.Button81.Location = New System.Drawing.Point(557, 145)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(86, 23)
        Me.Button81.TabIndex = 54
        Me.Button81.Text = "清空列表"
        Me.Button81.UseVisualStyleBackColor = True
        '
        'Button77
        '
        Me.Button77.Location = New System.Drawing.Point(557, 99)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(86, 23)
        Me.Button77.TabIndex = 53
        Me.Button77.Text = "删除选中行"
        Me.Button77.UseVisualStyleBackColor = True
        '
        'Button76
        '
        Me.Button76.Location = New System.Drawing.Point(557, 76)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(86, 23)
        Me.Button76.TabIndex = 52
        Me.Button76.Text = "粘贴大底"
        Me.Button76.UseVisualStyleBackColor = True
        '
        'Button75
        '
        Me.Button75.Location = New System.Drawing.Point(557, 53)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(86, 23)
        Me.Button75.TabIndex = 51
        Me.Button75.Text = "导入大底文件"
        Me.Button75.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(557, 168)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(86, 23)
        Me.Button56.TabIndex = 55
        Me.Button56.Text = "大底参数统计"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TextBox121)
        Me.TabPage2.Controls.Add(Me.Label219)
        Me.TabPage2.Controls.Add(Me.TextBox45)
        Me.TabPage2.Controls.Add(Me.TextBox44)
        Me.TabPage2.Controls.Add(Me.TextBox120)
        Me.TabPage2.Controls.Add(Me.Label217)
        Me.TabPage2.Controls.Add(Me.TextBox42)
        Me.TabPage2.Controls.Add(Me.Label216)
        Me.TabPage2.Controls.Add(Me.TextBox119)
        Me.TabPage2.Controls.Add(Me.CheckBox42)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.NumericUpDown12)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.ComboBox2)
        Me.TabPage2.Controls.Add(Me.Button92)
        Me.TabPage2.Controls.Add(Me.Button93)
        Me.TabPage2.Controls.Add(Me.Button94)
        Me.TabPage2.Controls.Add(Me.Button95)
        Me.TabPage2.Controls.Add(Me.Button96)
        Me.TabPage2.Controls.Add(Me.Button97)
        Me.TabPage2.Controls.Add(Me.Button98)
        Me.TabPage2.Controls.Add(Me.Button99)
        Me.TabPage2.Controls.Add(Me.Button87)
        Me.TabPage2.Controls.Add(Me.Button88)
        Me.TabPage2.Controls.Add(Me.Button89)
        Me.TabPage2.Controls.Add(Me.Button90)
        Me.TabPage2.Controls.Add(Me.Button91)
        Me.TabPage2.Controls.Add(Me.Button86)
        Me.TabPage2.Controls.Add(Me.Button84)
        Me.TabPage2.Controls.Add(Me.Button85)
        Me.TabPage2.Controls.Add(Me.Button40)
        Me.TabPage2.Controls.Add(Me.Button39)
        Me.TabPage2.Location = New System.Drawing.Point(4, 49)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(844, 551)
        Me.TabPage2.TabIndex = 10
        Me.TabPage2.Text = "两表运算"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TextBox121
        '
        Me.TextBox121.Location = New System.Drawing.Point(680, 8)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.ReadOnly = True
        Me.TextBox121.Size = New System.Drawing.Size(120, 21)
        Me.TextBox121.TabIndex = 31
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(562, 12)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(53, 12)
        Me.Label219.TabIndex = 30
        Me.Label219.Text = "运算结果"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(562, 34)
        Me.TextBox45.Multiline = True
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox45.Size = New System.Drawing.Size(272, 400)
        Me.TextBox45.TabIndex = 32
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(284, 34)
        Me.TextBox44.Multiline = True
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox44.Size = New System.Drawing.Size(272, 400)
        Me.TextBox44.TabIndex = 22
        '
        'TextBox120
        '
        Me.TextBox120.Location = New System.Drawing.Point(402, 8)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.ReadOnly = True
        Me.TextBox120.Size = New System.Drawing.Size(120, 21)
        Me.TextBox120.TabIndex = 21
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(284, 12)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(59, 12)
        Me.Label217.TabIndex = 20
        Me.Label217.Text = "号码列表2"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(6, 34)
        Me.TextBox42.Multiline = True
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox42.Size = New System.Drawing.Size(272, 400)
        Me.TextBox42.TabIndex = 12
        '
        'TextBox119
        '
        Me.TextBox119.Location = New System.Drawing.Point(124, 8)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.ReadOnly = True
        Me.TextBox119.Size = New System.Drawing.Size(120, 21)
        Me.TextBox119.TabIndex = 11
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(6, 12)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(59, 12)
        Me.Label216.TabIndex = 10
        Me.Label216.Text = "号码列表1"
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Checked = True
        Me.CheckBox42.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox42.Location = New System.Drawing.Point(562, 499)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox42.TabIndex = 41
        Me.CheckBox42.Text = "每行注数排列"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(726, 501)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(17, 12)
        Me.Label35.TabIndex = 43
        Me.Label35.Text = "注"
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Location = New System.Drawing.Point(676, 497)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(48, 21)
        Me.NumericUpDown12.TabIndex = 42
        Me.NumericUpDown12.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(284, 501)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(53, 12)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "运算方式"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {去交集1, 去交集2, 去交集3, 取交集1, 取交集2})
        Me.ComboBox2.Location = New System.Drawing.Point(343, 497)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(130, 20)
        Me.ComboBox2.TabIndex = 3
        Me.ComboBox2.Text = 去交集1
        '
        'Button92
        '
        Me.Button92.Location = New System.Drawing.Point(6, 497)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(134, 23)
        Me.Button92.TabIndex = 5
        Me.Button92.Text = "清空全部"
        Me.Button92.UseVisualStyleBackColor = True
        '
        'Button93
        '
        Me.Button93.Location = New System.Drawing.Point(702, 440)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(64, 23)
        Me.Button93.TabIndex = 35
        Me.Button93.Text = "求补集"
        Me.Button93.UseVisualStyleBackColor = True
        '
        'Button94
        '
        Me.Button94.Location = New System.Drawing.Point(632, 440)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(64, 23)
        Me.Button94.TabIndex = 34
        Me.Button94.Text = "转组选"
        Me.Button94.UseVisualStyleBackColor = True
        '
        'Button95
        '
        Me.Button95.Location = New System.Drawing.Point(562, 440)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(64, 23)
        Me.Button95.TabIndex = 33
        Me.Button95.Text = "转直选"
        Me.Button95.UseVisualStyleBackColor = True
        '
        'Button96
        '
        Me.Button96.Location = New System.Drawing.Point(632, 466)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(64, 23)
        Me.Button96.TabIndex = 37
        Me.Button96.Text = "保存结果"
        Me.Button96.UseVisualStyleBackColor = True
        '
        'Button97
        '
        Me.Button97.Location = New System.Drawing.Point(562, 466)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(64, 23)
        Me.Button97.TabIndex = 36
        Me.Button97.Text = "复制结果"
        Me.Button97.UseVisualStyleBackColor = True
        '
        'Button98
        '
        Me.Button98.Location = New System.Drawing.Point(702, 466)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(64, 23)
        Me.Button98.TabIndex = 38
        Me.Button98.Text = "清空结果"
        Me.Button98.UseVisualStyleBackColor = True
        '
        'Button99
        '
        Me.Button99.Location = New System.Drawing.Point(479, 496)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(77, 23)
        Me.Button99.TabIndex = 4
        Me.Button99.Text = "两表运算"
        Me.Button99.UseVisualStyleBackColor = True
        '
        'Button87
        '
        Me.Button87.Location = New System.Drawing.Point(424, 440)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(64, 23)
        Me.Button87.TabIndex = 26
        Me.Button87.Text = "清空"
        Me.Button87.UseVisualStyleBackColor = True
        '
        'Button88
        '
        Me.Button88.Location = New System.Drawing.Point(354, 466)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(64, 23)
        Me.Button88.TabIndex = 25
        Me.Button88.Text = "转组选"
        Me.Button88.UseVisualStyleBackColor = True
        '
        'Button89
        '
        Me.Button89.Location = New System.Drawing.Point(284, 466)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(64, 23)
        Me.Button89.TabIndex = 24
        Me.Button89.Text = "转直选"
        Me.Button89.UseVisualStyleBackColor = True
        '
        'Button90
        '
        Me.Button90.Location = New System.Drawing.Point(354, 440)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(64, 23)
        Me.Button90.TabIndex = 27
        Me.Button90.Text = "导入文件"
        Me.Button90.UseVisualStyleBackColor = True
        '
        'Button91
        '
        Me.Button91.Location = New System.Drawing.Point(284, 440)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(64, 23)
        Me.Button91.TabIndex = 23
        Me.Button91.Text = "粘贴"
        Me.Button91.UseVisualStyleBackColor = True
        '
        'Button86
        '
        Me.Button86.Location = New System.Drawing.Point(146, 440)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(64, 23)
        Me.Button86.TabIndex = 16
        Me.Button86.Text = "清空"
        Me.Button86.UseVisualStyleBackColor = True
        '
        'Button84
        '
        Me.Button84.Location = New System.Drawing.Point(76, 466)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(64, 23)
        Me.Button84.TabIndex = 15
        Me.Button84.Text = "转组选"
        Me.Button84.UseVisualStyleBackColor = True
        '
        'Button85
        '
        Me.Button85.Location = New System.Drawing.Point(6, 466)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(64, 23)
        Me.Button85.TabIndex = 14
        Me.Button85.Text = "转直选"
        Me.Button85.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(76, 440)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(64, 23)
        Me.Button40.TabIndex = 17
        Me.Button40.Text = "导入文件"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(6, 440)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(64, 23)
        Me.Button39.TabIndex = 13
        Me.Button39.Text = "粘贴"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Button593)
        Me.TabPage11.Controls.Add(Me.Label549)
        Me.TabPage11.Controls.Add(Me.NumericUpDown304)
        Me.TabPage11.Controls.Add(Me.Label548)
        Me.TabPage11.Controls.Add(Me.NumericUpDown303)
        Me.TabPage11.Controls.Add(Me.Label547)
        Me.TabPage11.Controls.Add(Me.CheckBox187)
        Me.TabPage11.Controls.Add(Me.Button462)
        Me.TabPage11.Controls.Add(Me.CheckBox172)
        Me.TabPage11.Controls.Add(Me.Button461)
        Me.TabPage11.Controls.Add(Me.Label546)
        Me.TabPage11.Controls.Add(Me.Button450)
        Me.TabPage11.Controls.Add(Me.CheckBox144)
        Me.TabPage11.Controls.Add(Me.TextBox94)
        Me.TabPage11.Controls.Add(Me.Label212)
        Me.TabPage11.Controls.Add(Me.Button58)
        Me.TabPage11.Controls.Add(Me.Label119)
        Me.TabPage11.Controls.Add(Me.TextBox46)
        Me.TabPage11.Controls.Add(Me.GroupBox3)
        Me.TabPage11.Controls.Add(Me.CheckBox58)
        Me.TabPage11.Controls.Add(Me.Button114)
        Me.TabPage11.Controls.Add(Me.Button115)
        Me.TabPage11.Controls.Add(Me.Button112)
        Me.TabPage11.Controls.Add(Me.Button113)
        Me.TabPage11.Controls.Add(Me.Button111)
        Me.TabPage11.Controls.Add(Me.Button110)
        Me.TabPage11.Controls.Add(Me.GroupBox4)
        Me.TabPage11.Controls.Add(Me.GroupBox6)
        Me.TabPage11.Location = New System.Drawing.Point(4, 49)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(844, 551)
        Me.TabPage11.TabIndex = 11
        Me.TabPage11.Text = "过滤结果"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Button593
        '
        Me.Button593.Location = New System.Drawing.Point(532, 504)
        Me.Button593.Name = "Button593"
        Me.Button593.Size = New System.Drawing.Size(110, 23)
        Me.Button593.TabIndex = 27
        Me.Button593.Text = "结果转PK10格式"
        Me.Button593.UseVisualStyleBackColor = True
        '
        'Label549
        '
        Me.Label549.AutoSize = True
        Me.Label549.Location = New System.Drawing.Point(700, 379)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(41, 12)
        Me.Label549.TabIndex = 19
        Me.Label549.Text = "个条件"
        '
        'NumericUpDown304
        '
        Me.NumericUpDown304.Location = New System.Drawing.Point(655, 375)
        Me.NumericUpDown304.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown304.Name = "NumericUpDown304"
        Me.NumericUpDown304.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown304.TabIndex = 18
        '
        'Label548
        '
        Me.Label548.AutoSize = True
        Me.Label548.Location = New System.Drawing.Point(640, 379)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(11, 12)
        Me.Label548.TabIndex = 17
        Me.Label548.Text = "~"
        '
        'NumericUpDown303
        '
        Me.NumericUpDown303.Location = New System.Drawing.Point(596, 375)
        Me.NumericUpDown303.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown303.Name = "NumericUpDown303"
        Me.NumericUpDown303.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown303.TabIndex = 16
        '
        'Label547
        '
        Me.Label547.AutoSize = True
        Me.Label547.Location = New System.Drawing.Point(532, 379)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(59, 12)
        Me.Label547.TabIndex = 15
        Me.Label547.Text = "容错范围:"
        '
        'CheckBox187
        '
        Me.CheckBox187.AutoSize = True
        Me.CheckBox187.Location = New System.Drawing.Point(648, 455)
        Me.CheckBox187.Name = "CheckBox187"
        Me.CheckBox187.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox187.TabIndex = 24
        Me.CheckBox187.Text = "先清空"
        Me.CheckBox187.UseVisualStyleBackColor = True
        '
        'Button462
        '
        Me.Button462.Location = New System.Drawing.Point(532, 452)
        Me.Button462.Name = "Button462"
        Me.Button462.Size = New System.Drawing.Size(110, 23)
        Me.Button462.TabIndex = 23
        Me.Button462.Text = "未选号码→交集"
        Me.Button462.UseVisualStyleBackColor = True
        '
        'CheckBox172
        '
        Me.CheckBox172.AutoSize = True
        Me.CheckBox172.Location = New System.Drawing.Point(648, 429)
        Me.CheckBox172.Name = "CheckBox172"
        Me.CheckBox172.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox172.TabIndex = 22
        Me.CheckBox172.Text = "先清空"
        Me.CheckBox172.UseVisualStyleBackColor = True
        '
        'Button461
        '
        Me.Button461.Location = New System.Drawing.Point(532, 426)
        Me.Button461.Name = "Button461"
        Me.Button461.Size = New System.Drawing.Size(110, 23)
        Me.Button461.TabIndex = 21
        Me.Button461.Text = "当前号码→交集"
        Me.Button461.UseVisualStyleBackColor = True
        '
        'Label546
        '
        Me.Label546.AutoSize = True
        Me.Label546.Location = New System.Drawing.Point(532, 408)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(77, 12)
        Me.Label546.TabIndex = 20
        Me.Label546.Text = "结果发送到:"
        '
        'Button450
        '
        Me.Button450.Location = New System.Drawing.Point(532, 478)
        Me.Button450.Name = "Button450"
        Me.Button450.Size = New System.Drawing.Size(110, 23)
        Me.Button450.TabIndex = 25
        Me.Button450.Text = "当前号码→计划"
        Me.Button450.UseVisualStyleBackColor = True
        '
        'CheckBox144
        '
        Me.CheckBox144.AutoSize = True
        Me.CheckBox144.Location = New System.Drawing.Point(422, 8)
        Me.CheckBox144.Name = "CheckBox144"
        Me.CheckBox144.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox144.TabIndex = 7
        Me.CheckBox144.Text = "显示次数"
        Me.CheckBox144.UseVisualStyleBackColor = True
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(606, 345)
        Me.TextBox94.MaxLength = 3
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(46, 21)
        Me.TextBox94.TabIndex = 13
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(532, 349)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(71, 12)
        Me.Label212.TabIndex = 12
        Me.Label212.Text = "单注检验:"
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(658, 344)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(60, 23)
        Me.Button58.TabIndex = 14
        Me.Button58.Text = "检验"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(272, 10)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(59, 12)
        Me.Label119.TabIndex = 5
        Me.Label119.Text = "去码方案:"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(272, 30)
        Me.TextBox46.Multiline = True
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox46.Size = New System.Drawing.Size(252, 495)
        Me.TextBox46.TabIndex = 8
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox51)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 292)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(260, 226)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "未选号码:"
        '
        'TextBox51
        '
        Me.TextBox51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox51.Location = New System.Drawing.Point(3, 17)
        Me.TextBox51.Multiline = True
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox51.Size = New System.Drawing.Size(254, 206)
        Me.TextBox51.TabIndex = 0
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Location = New System.Drawing.Point(340, 8)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox58.TabIndex = 6
        Me.CheckBox58.Text = "小数在前"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'Button114
        '
        Me.Button114.Location = New System.Drawing.Point(214, 264)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(52, 23)
        Me.Button114.TabIndex = 2
        Me.Button114.Text = "清空"
        Me.Button114.UseVisualStyleBackColor = True
        '
        'Button115
        '
        Me.Button115.Location = New System.Drawing.Point(6, 522)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(80, 23)
        Me.Button115.TabIndex = 4
        Me.Button115.Text = "复制未选"
        Me.Button115.UseVisualStyleBackColor = True
        '
        'Button112
        '
        Me.Button112.Location = New System.Drawing.Point(162, 264)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(52, 23)
        Me.Button112.TabIndex = 1
        Me.Button112.Text = "转直选"
        Me.Button112.UseVisualStyleBackColor = True
        '
        'Button113
        '
        Me.Button113.Location = New System.Drawing.Point(110, 264)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(52, 23)
        Me.Button113.TabIndex = 0
        Me.Button113.Text = "转组选"
        Me.Button113.UseVisualStyleBackColor = True
        '
        'Button111
        '
        Me.Button111.Location = New System.Drawing.Point(58, 264)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(52, 23)
        Me.Button111.TabIndex = 10
        Me.Button111.Text = "保存"
        Me.Button111.UseVisualStyleBackColor = True
        '
        'Button110
        '
        Me.Button110.Location = New System.Drawing.Point(6, 264)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(52, 23)
        Me.Button110.TabIndex = 9
        Me.Button110.Text = "复制"
        Me.Button110.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox50)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(260, 255)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "当前号码:"
        '
        'TextBox50
        '
        Me.TextBox50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox50.Location = New System.Drawing.Point(3, 17)
        Me.TextBox50.Multiline = True
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox50.Size = New System.Drawing.Size(254, 235)
        Me.TextBox50.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.dgv过滤记录)
        Me.GroupBox6.Location = New System.Drawing.Point(530, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(308, 330)
        Me.GroupBox6.TabIndex = 11
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "过滤记录"
        '
        'dgv过滤记录
        '
        Me.dgv过滤记录.AllowUserToAddRows = False
        Me.dgv过滤记录.AllowUserToDeleteRows = False
        Me.dgv过滤记录.AllowUserToResizeRows = False
        Me.dgv过滤记录.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv过滤记录.BackgroundColor = System.Drawing.Color.White
        Me.dgv过滤记录.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv过滤记录.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column13, Me.DataGridViewTextBoxColumn12, Me.Column7, Me.Column5, Me.Column12})
        Me.dgv过滤记录.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv过滤记录.Location = New System.Drawing.Point(3, 17)
        Me.dgv过滤记录.Name = "dgv过滤记录"
        Me.dgv过滤记录.ReadOnly = True
        Me.dgv过滤记录.RowHeadersVisible = False
        Me.dgv过滤记录.RowTemplate.Height = 23
        Me.dgv过滤记录.Size = New System.Drawing.Size(302, 310)
        Me.dgv过滤记录.TabIndex = 0
        '
        'Column13
        '
        Me.Column13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column13.HeaderText = "序号"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column13.Width = 35
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn12.HeaderText = "条件"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn12.Width = 70
        '
        'Column7
        '
        Me.Column7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column7.HeaderText = "条件内容"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column5
        '
        Me.Column5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column5.HeaderText = "剩余注数"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column5.Width = 60
        '
        'Column12
        '
        Me.Column12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column12.HeaderText = "结果"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column12.Width = 40
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TabControl20)
        Me.TabPage5.Location = New System.Drawing.Point(4, 49)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(844, 551)
        Me.TabPage5.TabIndex = 12
        Me.TabPage5.Text = "粘贴杀/转换"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabControl20
        '
        Me.TabControl20.Controls.Add(Me.TabPage41)
        Me.TabControl20.Controls.Add(Me.TabPage42)
        Me.TabControl20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl20.Location = New System.Drawing.Point(3, 3)
        Me.TabControl20.Name = "TabControl20"
        Me.TabControl20.SelectedIndex = 0
        Me.TabControl20.Size = New System.Drawing.Size(838, 545)
        Me.TabControl20.TabIndex = 0
        '
        'TabPage41
        '
        Me.TabPage41.Controls.Add(Me.Button153)
        Me.TabPage41.Controls.Add(Me.Button154)
        Me.TabPage41.Controls.Add(Me.Button155)
        Me.TabPage41.Controls.Add(Me.Button156)
        Me.TabPage41.Controls.Add(Me.CheckBox43)
        Me.TabPage41.Controls.Add(Me.GroupBox46)
        Me.TabPage41.Controls.Add(Me.GroupBox47)
        Me.TabPage41.Controls.Add(Me.CheckBox145)
        Me.TabPage41.Controls.Add(Me.RadioButton148)
        Me.TabPage41.Controls.Add(Me.RadioButton147)
        Me.TabPage41.Location = New System.Drawing.Point(4, 22)
        Me.TabPage41.Name = "TabPage41"
        Me.TabPage41.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage41.Size = New System.Drawing.Size(830, 519)
        Me.TabPage41.TabIndex = 0
        Me.TabPage41.Text = "粘贴杀"
        Me.TabPage41.UseVisualStyleBackColor = True
        '
        'Button153
        '
        Me.Button153.Location = New System.Drawing.Point(6, 490)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(64, 23)
        Me.Button153.TabIndex = 2
        Me.Button153.Text = "粘贴"
        Me.Button153.UseVisualStyleBackColor = True
        '
        'Button154
        '
        Me.Button154.Location = New System.Drawing.Point(76, 490)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(64, 23)
        Me.Button154.TabIndex = 3
        Me.Button154.Text = "清空"
        Me.Button154.UseVisualStyleBackColor = True
        '
        'Button155
        '
        Me.Button155.Location = New System.Drawing.Point(146, 490)
        Me.Button155.Name = "Button155"
        Me.Button155.Size = New System.Drawing.Size(64, 23)
        Me.Button155.TabIndex = 4
        Me.Button155.Text = "杀号"
        Me.Button155.UseVisualStyleBackColor = True
        '
        'Button156
        '
        Me.Button156.Location = New System.Drawing.Point(216, 490)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(64, 23)
        Me.Button156.TabIndex = 5
        Me.Button156.Text = "复制结果"
        Me.Button156.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Location = New System.Drawing.Point(452, 494)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox43.TabIndex = 8
        Me.CheckBox43.Text = "按组选杀"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.TextBox30)
        Me.GroupBox46.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(400, 478)
        Me.GroupBox46.TabIndex = 0
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "粘贴要杀的号码"
        '
        'TextBox30
        '
        Me.TextBox30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox30.Location = New System.Drawing.Point(3, 17)
        Me.TextBox30.Multiline = True
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox30.Size = New System.Drawing.Size(394, 458)
        Me.TextBox30.TabIndex = 0
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.TextBox31)
        Me.GroupBox47.Location = New System.Drawing.Point(412, 6)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(412, 478)
        Me.GroupBox47.TabIndex = 1
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "当前号码杀号后"
        '
        'TextBox31
        '
        Me.TextBox31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox31.Location = New System.Drawing.Point(3, 17)
        Me.TextBox31.Multiline = True
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox31.Size = New System.Drawing.Size(406, 458)
        Me.TextBox31.TabIndex = 0
        '
        'CheckBox145
        '
        Me.CheckBox145.AutoSize = True
        Me.CheckBox145.Location = New System.Drawing.Point(530, 494)
        Me.CheckBox145.Name = "CheckBox145"
        Me.CheckBox145.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox145.TabIndex = 9
        Me.CheckBox145.Text = "只留粘贴的号码"
        Me.CheckBox145.UseVisualStyleBackColor = True
        '
        'RadioButton148
        '
        Me.RadioButton148.AutoSize = True
        Me.RadioButton148.Location = New System.Drawing.Point(370, 494)
        Me.RadioButton148.Name = "RadioButton148"
        Me.RadioButton148.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton148.TabIndex = 7
        Me.RadioButton148.Text = "关闭"
        Me.RadioButton148.UseVisualStyleBackColor = True
        '
        'RadioButton147
        '
        Me.RadioButton147.AutoSize = True
        Me.RadioButton147.Checked = True
        Me.RadioButton147.Location = New System.Drawing.Point(298, 494)
        Me.RadioButton147.Name = "RadioButton147"
        Me.RadioButton147.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton147.TabIndex = 6
        Me.RadioButton147.TabStop = True
        Me.RadioButton147.Text = "开启杀号"
        Me.RadioButton147.UseVisualStyleBackColor = True
        '
        'TabPage42
        '
        Me.TabPage42.Controls.Add(Me.Button587)
        Me.TabPage42.Controls.Add(Me.Button586)
        Me.TabPage42.Controls.Add(Me.GroupBox166)
        Me.TabPage42.Controls.Add(Me.GroupBox167)
        Me.TabPage42.Controls.Add(Me.Button590)
        Me.TabPage42.Controls.Add(Me.Button592)
        Me.TabPage42.Controls.Add(Me.Button589)
        Me.TabPage42.Location = New System.Drawing.Point(4, 22)
        Me.TabPage42.Name = "TabPage42"
        Me.TabPage42.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage42.Size = New System.Drawing.Size(830, 519)
        Me.TabPage42.TabIndex = 1
        Me.TabPage42.Text = "直选转PK10"
        Me.TabPage42.UseVisualStyleBackColor = True
        '
        'Button587
        '
        Me.Button587.Location = New System.Drawing.Point(486, 490)
        Me.Button587.Name = "Button587"
        Me.Button587.Size = New System.Drawing.Size(64, 23)
        Me.Button587.TabIndex = 6
        Me.Button587.Text = "清空结果"
        Me.Button587.UseVisualStyleBackColor = True
        '
        'Button586
        '
        Me.Button586.Location = New System.Drawing.Point(76, 490)
        Me.Button586.Name = "Button586"
        Me.Button586.Size = New System.Drawing.Size(64, 23)
        Me.Button586.TabIndex = 2
        Me.Button586.Text = "清空"
        Me.Button586.UseVisualStyleBackColor = True
        '
        'GroupBox166
        '
        Me.GroupBox166.Controls.Add(Me.TextBox176)
        Me.GroupBox166.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox166.Name = "GroupBox166"
        Me.GroupBox166.Size = New System.Drawing.Size(400, 478)
        Me.GroupBox166.TabIndex = 0
        Me.GroupBox166.TabStop = False
        Me.GroupBox166.Text = "输入号码"
        '
        'TextBox176
        '
        Me.TextBox176.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox176.Location = New System.Drawing.Point(3, 17)
        Me.TextBox176.Multiline = True
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox176.Size = New System.Drawing.Size(394, 458)
        Me.TextBox176.TabIndex = 0
        '
        'GroupBox167
        '
        Me.GroupBox167.Controls.Add(Me.TextBox177)
        Me.GroupBox167.Location = New System.Drawing.Point(412, 6)
        Me.GroupBox167.Name = "GroupBox167"
        Me.GroupBox167.Size = New System.Drawing.Size(412, 478)
        Me.GroupBox167.TabIndex = 1
        Me.GroupBox167.TabStop = False
        Me.GroupBox167.Text = "PK10格式"
        '
        'TextBox177
        '
        Me.TextBox177.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox177.Location = New System.Drawing.Point(3, 17)
        Me.TextBox177.Multiline = True
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox177.Size = New System.Drawing.Size(406, 458)
        Me.TextBox177.TabIndex = 0
        '
        'Button590
        '
        Me.Button590.Location = New System.Drawing.Point(146, 490)
        Me.Button590.Name = "Button590"
        Me.Button590.Size = New System.Drawing.Size(64, 23)
        Me.Button590.TabIndex = 3
        Me.Button590.Text = "转换"
        Me.Button590.UseVisualStyleBackColor = True
        '
        'Button592
        '
        Me.Button592.Location = New System.Drawing.Point(416, 490)
        Me.Button592.Name = "Button592"
        Me.Button592.Size = New System.Drawing.Size(64, 23)
        Me.Button592.TabIndex = 5
        Me.Button592.Text = "复制结果"
        Me.Button592.UseVisualStyleBackColor = True
        '
        'Button589
        '
        Me.Button589.Location = New System.Drawing.Point(6, 490)
        Me.Button589.Name = "Button589"
        Me.Button589.Size = New System.Drawing.Size(64, 23)
        Me.Button589.TabIndex = 1
        Me.Button589.Text = "粘贴"
        Me.Button589.UseVisualStyleBackColor = True
    End Sub
End Class
