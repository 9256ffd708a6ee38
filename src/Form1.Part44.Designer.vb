Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart44()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'TabControl18
        '
        Me.TabControl18.Location = New System.Drawing.Point(3, 17)
        Me.TabControl18.Name = "TabControl18"
        Me.TabControl18.SelectedIndex = 0
        Me.TabControl18.Size = New System.Drawing.Size(406, 384)
        Me.TabControl18.TabIndex = 0
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.Button341)
        Me.TabPage23.Controls.Add(Me.ComboBox70)
        Me.TabPage23.Controls.Add(Me.Button342)
        Me.TabPage23.Controls.Add(Me.Button343)
        Me.TabPage23.Controls.Add(Me.Button344)
        Me.TabPage23.Controls.Add(Me.Button345)
        Me.TabPage23.Controls.Add(Me.Button417)
        Me.TabPage23.Controls.Add(Me.GroupBox102)
        Me.TabPage23.Controls.Add(Me.GroupBox103)
        Me.TabPage23.Controls.Add(Me.GroupBox101)
        Me.TabPage23.Controls.Add(Me.GroupBox108)
        Me.TabPage23.Controls.Add(Me.GroupBox126)
        Me.TabPage23.Location = New System.Drawing.Point(4, 49)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Size = New System.Drawing.Size(830, 492)
        Me.TabPage23.TabIndex = 9
        Me.TabPage23.Text = "采集"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'Button341
        '
        Me.Button341.Location = New System.Drawing.Point(168, 460)
        Me.Button341.Name = "Button341"
        Me.Button341.Size = New System.Drawing.Size(22, 23)
        Me.Button341.TabIndex = 85
        Me.Button341.Text = ">>"
        Me.Button341.UseVisualStyleBackColor = True
        '
        'ComboBox70
        '
        Me.ComboBox70.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox70.FormattingEnabled = True
        Me.ComboBox70.Items.AddRange(New Object() {"读数据库", "读网络", "读txt"})
        Me.ComboBox70.Location = New System.Drawing.Point(248, 461)
        Me.ComboBox70.Name = "ComboBox70"
        Me.ComboBox70.Size = New System.Drawing.Size(78, 20)
        Me.ComboBox70.TabIndex = 84
        '
        'Button342
        '
        Me.Button342.Location = New System.Drawing.Point(326, 460)
        Me.Button342.Name = "Button342"
        Me.Button342.Size = New System.Drawing.Size(86, 23)
        Me.Button342.TabIndex = 83
        Me.Button342.Text = "共享计划"
        Me.Button342.UseVisualStyleBackColor = True
        '
        'Button343
        '
        Me.Button343.Location = New System.Drawing.Point(44, 460)
        Me.Button343.Name = "Button343"
        Me.Button343.Size = New System.Drawing.Size(38, 23)
        Me.Button343.TabIndex = 82
        Me.Button343.Text = "保存"
        Me.Button343.UseVisualStyleBackColor = True
        '
        'Button344
        '
        Me.Button344.Location = New System.Drawing.Point(6, 460)
        Me.Button344.Name = "Button344"
        Me.Button344.Size = New System.Drawing.Size(38, 23)
        Me.Button344.TabIndex = 81
        Me.Button344.Text = "清空"
        Me.Button344.UseVisualStyleBackColor = True
        '
        'Button345
        '
        Me.Button345.Location = New System.Drawing.Point(190, 460)
        Me.Button345.Name = "Button345"
        Me.Button345.Size = New System.Drawing.Size(58, 23)
        Me.Button345.TabIndex = 80
        Me.Button345.Text = "截取>>"
        Me.Button345.UseVisualStyleBackColor = True
        '
        'Button417
        '
        Me.Button417.Location = New System.Drawing.Point(82, 460)
        Me.Button417.Name = "Button417"
        Me.Button417.Size = New System.Drawing.Size(86, 23)
        Me.Button417.TabIndex = 79
        Me.Button417.Text = "截图对比度"
        Me.Button417.UseVisualStyleBackColor = True
        '
        'GroupBox102
        '
        Me.GroupBox102.Controls.Add(Me.Label392)
        Me.GroupBox102.Controls.Add(Me.NumericUpDown216)
        Me.GroupBox102.Controls.Add(Me.NumericUpDown217)
        Me.GroupBox102.Controls.Add(Me.Label393)
        Me.GroupBox102.Controls.Add(Me.Label411)
        Me.GroupBox102.Controls.Add(Me.Button261)
        Me.GroupBox102.Controls.Add(Me.CheckBox167)
        Me.GroupBox102.Controls.Add(Me.Label482)
        Me.GroupBox102.Controls.Add(Me.NumericUpDown275)
        Me.GroupBox102.Controls.Add(Me.NumericUpDown276)
        Me.GroupBox102.Controls.Add(Me.Label483)
        Me.GroupBox102.Controls.Add(Me.Label484)
        Me.GroupBox102.Location = New System.Drawing.Point(421, 53)
        Me.GroupBox102.Name = "GroupBox102"
        Me.GroupBox102.Size = New System.Drawing.Size(403, 53)
        Me.GroupBox102.TabIndex = 78
        Me.GroupBox102.TabStop = False
        Me.GroupBox102.Text = "更新赔率"
        '
        'Label392
        '
        Me.Label392.AutoSize = True
        Me.Label392.Location = New System.Drawing.Point(243, 25)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(17, 12)
        Me.Label392.TabIndex = 27
        Me.Label392.Text = "期)"
        '
        'NumericUpDown216
        '
        Me.NumericUpDown216.Location = New System.Drawing.Point(214, 21)
        Me.NumericUpDown216.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown216.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown216.Name = "NumericUpDown216"
        Me.NumericUpDown216.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown216.TabIndex = 26
        Me.NumericUpDown216.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown217
        '
        Me.NumericUpDown217.Location = New System.Drawing.Point(174, 21)
        Me.NumericUpDown217.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown217.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown217.Name = "NumericUpDown217"
        Me.NumericUpDown217.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown217.TabIndex = 25
        Me.NumericUpDown217.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label393
        '
        Me.Label393.AutoSize = True
        Me.Label393.Location = New System.Drawing.Point(203, 25)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(11, 12)
        Me.Label393.TabIndex = 24
        Me.Label393.Text = "-"
        '
        'Label411
        '
        Me.Label411.AutoSize = True
        Me.Label411.Location = New System.Drawing.Point(145, 25)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(29, 12)
        Me.Label411.TabIndex = 23
        Me.Label411.Text = "(期--"
        '
        'Button261
        '
        Me.Button261.Location = New System.Drawing.Point(332, 20)
        Me.Button261.Name = "Button261"
        Me.Button261.Size = New System.Drawing.Size(65, 23)
        Me.Button261.TabIndex = 20
        Me.Button261.Text = "查看"
        Me.Button261.UseVisualStyleBackColor = True
        '
        'CheckBox167
        '
        Me.CheckBox167.AutoSize = True
        Me.CheckBox167.Location = New System.Drawing.Point(260, 23)
        Me.CheckBox167.Name = "CheckBox167"
        Me.CheckBox167.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox167.TabIndex = 22
        Me.CheckBox167.Text = "单双反转"
        Me.CheckBox167.UseVisualStyleBackColor = True
        '
        'Label482
        '
        Me.Label482.AutoSize = True
        Me.Label482.Location = New System.Drawing.Point(104, 25)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(41, 12)
        Me.Label482.TabIndex = 16
        Me.Label482.Text = "(倍率)"
        '
        'NumericUpDown275
        '
        Me.NumericUpDown275.Location = New System.Drawing.Point(75, 21)
        Me.NumericUpDown275.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown275.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown275.Name = "NumericUpDown275"
        Me.NumericUpDown275.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown275.TabIndex = 15
        Me.NumericUpDown275.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown276
        '
        Me.NumericUpDown276.Location = New System.Drawing.Point(35, 21)
        Me.NumericUpDown276.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown276.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown276.Name = "NumericUpDown276"
        Me.NumericUpDown276.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown276.TabIndex = 14
        Me.NumericUpDown276.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label483
        '
        Me.Label483.AutoSize = True
        Me.Label483.Location = New System.Drawing.Point(64, 25)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(11, 12)
        Me.Label483.TabIndex = 13
        Me.Label483.Text = "-"
        '
        'Label484
        '
        Me.Label484.AutoSize = True
        Me.Label484.Location = New System.Drawing.Point(6, 25)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(29, 12)
        Me.Label484.TabIndex = 12
        Me.Label484.Text = "截取"
        '
        'GroupBox103
        '
        Me.GroupBox103.Controls.Add(Me.CheckBox189)
        Me.GroupBox103.Controls.Add(Me.Label414)
        Me.GroupBox103.Controls.Add(Me.Label417)
        Me.GroupBox103.Controls.Add(Me.Label418)
        Me.GroupBox103.Controls.Add(Me.Label419)
        Me.GroupBox103.Controls.Add(Me.Label420)
        Me.GroupBox103.Controls.Add(Me.Label421)
        Me.GroupBox103.Controls.Add(Me.NumericUpDown218)
        Me.GroupBox103.Controls.Add(Me.NumericUpDown219)
        Me.GroupBox103.Controls.Add(Me.Label422)
        Me.GroupBox103.Controls.Add(Me.NumericUpDown220)
        Me.GroupBox103.Controls.Add(Me.NumericUpDown221)
        Me.GroupBox103.Controls.Add(Me.NumericUpDown222)
        Me.GroupBox103.Controls.Add(Me.NumericUpDown223)
        Me.GroupBox103.Controls.Add(Me.Label423)
        Me.GroupBox103.Controls.Add(Me.NumericUpDown224)
        Me.GroupBox103.Controls.Add(Me.Label424)
        Me.GroupBox103.Controls.Add(Me.ComboBox39)
        Me.GroupBox103.Controls.Add(Me.Label425)
        Me.GroupBox103.Controls.Add(Me.Label440)
        Me.GroupBox103.Controls.Add(Me.NumericUpDown225)
        Me.GroupBox103.Controls.Add(Me.Button262)
        Me.GroupBox103.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox103.Name = "GroupBox103"
        Me.GroupBox103.Size = New System.Drawing.Size(824, 44)
        Me.GroupBox103.TabIndex = 77
        Me.GroupBox103.TabStop = False
        Me.GroupBox103.Text = "设置"
        '
        'CheckBox189
        '
        Me.CheckBox189.AutoSize = True
        Me.CheckBox189.Location = New System.Drawing.Point(686, 19)
        Me.CheckBox189.Name = "CheckBox189"
        Me.CheckBox189.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox189.TabIndex = 80
        Me.CheckBox189.Text = "乱数32期"
        Me.CheckBox189.UseVisualStyleBackColor = True
        '
        'Label414
        '
        Me.Label414.AutoSize = True
        Me.Label414.Location = New System.Drawing.Point(375, 19)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(17, 12)
        Me.Label414.TabIndex = 78
        Me.Label414.Text = "期)"
        '
        'Label417
        '
        Me.Label417.AutoSize = True
        Me.Label417.Location = New System.Drawing.Point(236, 19)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(11, 12)
        Me.Label417.TabIndex = 76
        Me.Label417.Text = "-"
        '
        'Label418
        '
        Me.Label418.AutoSize = True
        Me.Label418.Location = New System.Drawing.Point(102, 19)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(41, 12)
        Me.Label418.TabIndex = 77
        Me.Label418.Text = "(收益>"
        '
        'Label419
        '
        Me.Label419.AutoSize = True
        Me.Label419.Location = New System.Drawing.Point(2, 19)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(53, 12)
        Me.Label419.TabIndex = 73
        Me.Label419.Text = "已中出现"
        '
        'Label420
        '
        Me.Label420.AutoSize = True
        Me.Label420.Location = New System.Drawing.Point(247, 19)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(77, 12)
        Me.Label420.TabIndex = 74
        Me.Label420.Text = "之后有三个(期"
        '
        'Label421
        '
        Me.Label421.AutoSize = True
        Me.Label421.Location = New System.Drawing.Point(430, 19)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(17, 12)
        Me.Label421.TabIndex = 75
        Me.Label421.Text = "期)"
        '
        'NumericUpDown218
        '
        Me.NumericUpDown218.Location = New System.Drawing.Point(392, 15)
        Me.NumericUpDown218.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown218.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown218.Name = "NumericUpDown218"
        Me.NumericUpDown218.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown218.TabIndex = 72
        Me.NumericUpDown218.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown219
        '
        Me.NumericUpDown219.Location = New System.Drawing.Point(324, 15)
        Me.NumericUpDown219.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown219.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown219.Name = "NumericUpDown219"
        Me.NumericUpDown219.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown219.TabIndex = 71
        Me.NumericUpDown219.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label422
        '
        Me.Label422.AutoSize = True
        Me.Label422.Location = New System.Drawing.Point(181, 19)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(17, 12)
        Me.Label422.TabIndex = 70
        Me.Label422.Text = "期)"
        '
        'NumericUpDown220
        '
        Me.NumericUpDown220.Location = New System.Drawing.Point(198, 15)
        Me.NumericUpDown220.Name = "NumericUpDown220"
        Me.NumericUpDown220.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown220.TabIndex = 69
        Me.NumericUpDown220.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown221
        '
        Me.NumericUpDown221.Location = New System.Drawing.Point(143, 15)
        Me.NumericUpDown221.Name = "NumericUpDown221"
        Me.NumericUpDown221.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown221.TabIndex = 68
        Me.NumericUpDown221.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown222
        '
        Me.NumericUpDown222.Location = New System.Drawing.Point(55, 15)
        Me.NumericUpDown222.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.NumericUpDown222.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown222.Name = "NumericUpDown222"
        Me.NumericUpDown222.Size = New System.Drawing.Size(47, 21)
        Me.NumericUpDown222.TabIndex = 67
        Me.NumericUpDown222.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown223
        '
        Me.NumericUpDown223.Location = New System.Drawing.Point(527, 15)
        Me.NumericUpDown223.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown223.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown223.Name = "NumericUpDown223"
        Me.NumericUpDown223.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown223.TabIndex = 47
        Me.NumericUpDown223.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label423
        '
        Me.Label423.AutoSize = True
        Me.Label423.Location = New System.Drawing.Point(516, 19)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(11, 12)
        Me.Label423.TabIndex = 46
        Me.Label423.Text = "-"
        '
        'NumericUpDown224
        '
        Me.NumericUpDown224.Location = New System.Drawing.Point(487, 15)
        Me.NumericUpDown224.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown224.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown224.Name = "NumericUpDown224"
        Me.NumericUpDown224.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown224.TabIndex = 45
        Me.NumericUpDown224.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label424
        '
        Me.Label424.AutoSize = True
        Me.Label424.Location = New System.Drawing.Point(476, 19)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(11, 12)
        Me.Label424.TabIndex = 44
        Me.Label424.Text = "-"
        '
        'ComboBox39
        '
        Me.ComboBox39.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Items.AddRange(New Object() {"已中", "已中1", "已中2", "已中3", "已中4", "未中", "未中1", "未中2", "未中3", "未中4"})
        Me.ComboBox39.Location = New System.Drawing.Point(590, 15)
        Me.ComboBox39.Name = "ComboBox39"
        Me.ComboBox39.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox39.TabIndex = 43
        '
        'Label425
        '
        Me.Label425.AutoSize = True
        Me.Label425.Location = New System.Drawing.Point(573, 19)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(17, 12)
        Me.Label425.TabIndex = 24
        Me.Label425.Text = "均中"
        '
        'Label440
        '
        Me.Label440.AutoSize = True
        Me.Label440.Location = New System.Drawing.Point(556, 19)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(17, 12)
        Me.Label440.TabIndex = 13
        Me.Label440.Text = "现有"
        '
        'NumericUpDown225
        '
        Me.NumericUpDown225.Location = New System.Drawing.Point(447, 15)
        Me.NumericUpDown225.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown225.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown225.Name = "NumericUpDown225"
        Me.NumericUpDown225.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown225.TabIndex = 12
        Me.NumericUpDown225.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button262
        '
        Me.Button262.Location = New System.Drawing.Point(758, 14)
        Me.Button262.Name = "Button262"
        Me.Button262.Size = New System.Drawing.Size(65, 23)
        Me.Button262.TabIndex = 11
        Me.Button262.Text = "保存"
        Me.Button262.UseVisualStyleBackColor = True
        '
        'GroupBox101
        '
        Me.GroupBox101.Controls.Add(Me.TextBox133)
        Me.GroupBox101.Location = New System.Drawing.Point(421, 367)
        Me.GroupBox101.Name = "GroupBox101"
        Me.GroupBox101.Size = New System.Drawing.Size(403, 119)
        Me.GroupBox101.TabIndex = 66
        Me.GroupBox101.TabStop = False
        Me.GroupBox101.Text = "提示信息"
        '
        'TextBox133
        '
        Me.TextBox133.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox133.Location = New System.Drawing.Point(3, 17)
        Me.TextBox133.Multiline = True
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox133.Size = New System.Drawing.Size(397, 99)
        Me.TextBox133.TabIndex = 0
        '
        'GroupBox108
        '
        Me.GroupBox108.Controls.Add(Me.Label391)
        Me.GroupBox108.Controls.Add(Me.Label442)
        Me.GroupBox108.Controls.Add(Me.NumericUpDown204)
        Me.GroupBox108.Controls.Add(Me.NumericUpDown205)
        Me.GroupBox108.Controls.Add(Me.Label501)
        Me.GroupBox108.Controls.Add(Me.Label503)
        Me.GroupBox108.Controls.Add(Me.NumericUpDown214)
        Me.GroupBox108.Controls.Add(Me.NumericUpDown215)
        Me.GroupBox108.Controls.Add(Me.DataGridView15)
        Me.GroupBox108.Controls.Add(Me.Button259)
        Me.GroupBox108.Controls.Add(Me.Button260)
        Me.GroupBox108.Controls.Add(Me.Button374)
        Me.GroupBox108.Controls.Add(Me.Button375)
        Me.GroupBox108.Controls.Add(Me.Button389)
        Me.GroupBox108.Controls.Add(Me.ComboBox52)
        Me.GroupBox108.Controls.Add(Me.Label451)
        Me.GroupBox108.Location = New System.Drawing.Point(421, 119)
        Me.GroupBox108.Name = "GroupBox108"
        Me.GroupBox108.Size = New System.Drawing.Size(406, 242)
        Me.GroupBox108.TabIndex = 65
        Me.GroupBox108.TabStop = False
        Me.GroupBox108.Text = "排列"
        '
        'Label391
        '
        Me.Label391.AutoSize = True
        Me.Label391.Location = New System.Drawing.Point(160, 189)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(53, 12)
        Me.Label391.TabIndex = 101
        Me.Label391.Text = "累加倍率"
        '
        'Label442
        '
        Me.Label442.AutoSize = True
        Me.Label442.Location = New System.Drawing.Point(250, 189)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(11, 12)
        Me.Label442.TabIndex = 98
        Me.Label442.Text = "-"
        '
        'NumericUpDown204
        '
        Me.NumericUpDown204.Location = New System.Drawing.Point(213, 185)
        Me.NumericUpDown204.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown204.Name = "NumericUpDown204"
        Me.NumericUpDown204.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown204.TabIndex = 99
        '
        'NumericUpDown205
        '
        Me.NumericUpDown205.Location = New System.Drawing.Point(261, 185)
        Me.NumericUpDown205.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown205.Name = "NumericUpDown205"
        Me.NumericUpDown205.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown205.TabIndex = 100
        Me.NumericUpDown205.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label501
        '
        Me.Label501.AutoSize = True
        Me.Label501.Location = New System.Drawing.Point(22, 189)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(53, 12)
        Me.Label501.TabIndex = 97
        Me.Label501.Text = "排列倍率"
        '
        'Label503
        '
        Me.Label503.AutoSize = True
        Me.Label503.Location = New System.Drawing.Point(112, 189)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(11, 12)
        Me.Label503.TabIndex = 94
        Me.Label503.Text = "-"
        '
        'NumericUpDown214
        '
        Me.NumericUpDown214.Location = New System.Drawing.Point(75, 185)
        Me.NumericUpDown214.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown214.Name = "NumericUpDown214"
        Me.NumericUpDown214.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown214.TabIndex = 95
        '
        'NumericUpDown215
        '
        Me.NumericUpDown215.Location = New System.Drawing.Point(123, 185)
        Me.NumericUpDown215.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown215.Name = "NumericUpDown215"
        Me.NumericUpDown215.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown215.TabIndex = 96
        Me.NumericUpDown215.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DataGridView15
        '
        Me.DataGridView15.AllowUserToAddRows = False
        Me.DataGridView15.AllowUserToDeleteRows = False
        Me.DataGridView15.AllowUserToResizeColumns = False
        Me.DataGridView15.AllowUserToResizeRows = False
        Me.DataGridView15.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView15.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridView15.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView15.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn78, Me.DataGridViewCheckBoxColumn36})
        Me.DataGridView15.EnableHeadersVisualStyles = False
        Me.DataGridView15.Location = New System.Drawing.Point(3, 17)
        Me.DataGridView15.Name = "DataGridView15"
        Me.DataGridView15.RowHeadersVisible = False
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView15.RowsDefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridView15.RowTemplate.Height = 18
        Me.DataGridView15.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView15.Size = New System.Drawing.Size(397, 161)
        Me.DataGridView15.TabIndex = 66
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn69.HeaderText = "序"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn69.Width = 35
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn70.HeaderText = "算法名称"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn78.HeaderText = "-"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn78.Width = 60
        '
        'DataGridViewCheckBoxColumn36
        '
        Me.DataGridViewCheckBoxColumn36.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewCheckBoxColumn36.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn36.HeaderText = "勾"
        Me.DataGridViewCheckBoxColumn36.Name = "DataGridViewCheckBoxColumn36"
        Me.DataGridViewCheckBoxColumn36.Width = 35
        '
        'Button259
        '
        Me.Button259.Location = New System.Drawing.Point(22, 210)
        Me.Button259.Name = "Button259"
        Me.Button259.Size = New System.Drawing.Size(40, 23)
        Me.Button259.TabIndex = 65
        Me.Button259.Text = "保存"
        Me.Button259.UseVisualStyleBackColor = True
        '
        'Button260
        '
        Me.Button260.Location = New System.Drawing.Point(154, 210)
        Me.Button260.Name = "Button260"
        Me.Button260.Size = New System.Drawing.Size(27, 23)
        Me.Button260.TabIndex = 64
        Me.Button260.Text = "加提"
        Me.Button260.UseVisualStyleBackColor = True
        '
        'Button374
        '
        Me.Button374.Location = New System.Drawing.Point(127, 210)
        Me.Button374.Name = "Button374"
        Me.Button374.Size = New System.Drawing.Size(27, 23)
        Me.Button374.TabIndex = 63
        Me.Button374.Text = "加增"
        Me.Button374.UseVisualStyleBackColor = True
        '
        'Button375
        '
        Me.Button375.Location = New System.Drawing.Point(220, 210)
        Me.Button375.Name = "Button375"
        Me.Button375.Size = New System.Drawing.Size(61, 23)
        Me.Button375.TabIndex = 62
        Me.Button375.Text = "复制排列"
        Me.Button375.UseVisualStyleBackColor = True
        '
        'Button389
        '
        Me.Button389.Location = New System.Drawing.Point(183, 210)
        Me.Button389.Name = "Button389"
        Me.Button389.Size = New System.Drawing.Size(37, 23)
        Me.Button389.TabIndex = 61
        Me.Button389.Text = "查单"
        Me.Button389.UseVisualStyleBackColor = True
        '
        'ComboBox52
        '
        Me.ComboBox52.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    End Sub

End Class
