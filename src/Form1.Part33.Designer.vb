Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart33()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'GroupBox53
        '
        Me.GroupBox53.Controls.Add(Me.TextBox101)
        Me.GroupBox53.Location = New System.Drawing.Point(423, 369)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(403, 119)
        Me.GroupBox53.TabIndex = 33
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "全选展开"
        '
        'TextBox101
        '
        Me.TextBox101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox101.Location = New System.Drawing.Point(3, 17)
        Me.TextBox101.Multiline = True
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox101.Size = New System.Drawing.Size(397, 99)
        Me.TextBox101.TabIndex = 0
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.Label215)
        Me.GroupBox61.Controls.Add(Me.Button282)
        Me.GroupBox61.Controls.Add(Me.Button283)
        Me.GroupBox61.Controls.Add(Me.Button350)
        Me.GroupBox61.Controls.Add(Me.Button351)
        Me.GroupBox61.Controls.Add(Me.Label491)
        Me.GroupBox61.Controls.Add(Me.NumericUpDown100)
        Me.GroupBox61.Controls.Add(Me.NumericUpDown101)
        Me.GroupBox61.Controls.Add(Me.DataGridView3)
        Me.GroupBox61.Location = New System.Drawing.Point(423, 121)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(403, 242)
        Me.GroupBox61.TabIndex = 27
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "全选"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(181, 215)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(29, 12)
        Me.Label215.TabIndex = 36
        Me.Label215.Text = "次数"
        '
        'Button282
        '
        Me.Button282.Location = New System.Drawing.Point(154, 210)
        Me.Button282.Name = "Button282"
        Me.Button282.Size = New System.Drawing.Size(27, 23)
        Me.Button282.TabIndex = 35
        Me.Button282.Text = "选"
        Me.Button282.UseVisualStyleBackColor = True
        '
        'Button283
        '
        Me.Button283.Location = New System.Drawing.Point(127, 210)
        Me.Button283.Name = "Button283"
        Me.Button283.Size = New System.Drawing.Size(27, 23)
        Me.Button283.TabIndex = 34
        Me.Button283.Text = "清"
        Me.Button283.UseVisualStyleBackColor = True
        '
        'Button350
        '
        Me.Button350.Location = New System.Drawing.Point(332, 210)
        Me.Button350.Name = "Button350"
        Me.Button350.Size = New System.Drawing.Size(61, 23)
        Me.Button350.TabIndex = 33
        Me.Button350.Text = "兼容设置"
        Me.Button350.UseVisualStyleBackColor = True
        '
        'Button351
        '
        Me.Button351.Location = New System.Drawing.Point(295, 210)
        Me.Button351.Name = "Button351"
        Me.Button351.Size = New System.Drawing.Size(37, 23)
        Me.Button351.TabIndex = 32
        Me.Button351.Text = "全选"
        Me.Button351.UseVisualStyleBackColor = True
        '
        'Label491
        '
        Me.Label491.AutoSize = True
        Me.Label491.Location = New System.Drawing.Point(247, 215)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(11, 12)
        Me.Label491.TabIndex = 29
        Me.Label491.Text = "～"
        '
        'NumericUpDown100
        '
        Me.NumericUpDown100.Location = New System.Drawing.Point(210, 211)
        Me.NumericUpDown100.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown100.Name = "NumericUpDown100"
        Me.NumericUpDown100.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown100.TabIndex = 30
        Me.NumericUpDown100.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown101
        '
        Me.NumericUpDown101.Location = New System.Drawing.Point(258, 211)
        Me.NumericUpDown101.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown101.Name = "NumericUpDown101"
        Me.NumericUpDown101.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown101.TabIndex = 31
        Me.NumericUpDown101.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToResizeColumns = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn40, Me.DataGridViewCheckBoxColumn24})
        Me.DataGridView3.EnableHeadersVisualStyles = False
        Me.DataGridView3.Location = New System.Drawing.Point(3, 17)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowHeadersVisible = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView3.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView3.RowTemplate.Height = 18
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(397, 187)
        Me.DataGridView3.TabIndex = 12
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn37.HeaderText = "业"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn37.Width = 35
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn40.HeaderText = "任务备注"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn24
        '
        Me.DataGridViewCheckBoxColumn24.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewCheckBoxColumn24.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn24.HeaderText = "次数"
        Me.DataGridViewCheckBoxColumn24.Name = "DataGridViewCheckBoxColumn24"
        Me.DataGridViewCheckBoxColumn24.Width = 35
        '
        'GroupBox63
        '
        Me.GroupBox63.Controls.Add(Me.TabControl6)
        Me.GroupBox63.Location = New System.Drawing.Point(5, 55)
        Me.GroupBox63.Name = "GroupBox63"
        Me.GroupBox63.Size = New System.Drawing.Size(412, 404)
        Me.GroupBox63.TabIndex = 25
        Me.GroupBox63.TabStop = False
        Me.GroupBox63.Text = "投注区"
        '
        'TabControl6
        '
        Me.TabControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl6.Location = New System.Drawing.Point(3, 17)
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.SelectedIndex = 0
        Me.TabControl6.Size = New System.Drawing.Size(406, 384)
        Me.TabControl6.TabIndex = 0
        '
        'Button405
        '
        Me.Button405.Location = New System.Drawing.Point(84, 462)
        Me.Button405.Name = "Button405"
        Me.Button405.Size = New System.Drawing.Size(86, 23)
        Me.Button405.TabIndex = 36
        Me.Button405.Text = "乐天下注处"
        Me.Button405.UseVisualStyleBackColor = True
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.Button223)
        Me.TabPage15.Controls.Add(Me.ComboBox59)
        Me.TabPage15.Controls.Add(Me.Button224)
        Me.TabPage15.Controls.Add(Me.Button225)
        Me.TabPage15.Controls.Add(Me.Button226)
        Me.TabPage15.Controls.Add(Me.Button286)
        Me.TabPage15.Controls.Add(Me.GroupBox115)
        Me.TabPage15.Controls.Add(Me.GroupBox68)
        Me.TabPage15.Controls.Add(Me.GroupBox66)
        Me.TabPage15.Controls.Add(Me.GroupBox67)
        Me.TabPage15.Controls.Add(Me.GroupBox69)
        Me.TabPage15.Controls.Add(Me.Button406)
        Me.TabPage15.Location = New System.Drawing.Point(4, 49)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(830, 492)
        Me.TabPage15.TabIndex = 1
        Me.TabPage15.Text = "一分快三"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'Button223
        '
        Me.Button223.Location = New System.Drawing.Point(170, 463)
        Me.Button223.Name = "Button223"
        Me.Button223.Size = New System.Drawing.Size(22, 23)
        Me.Button223.TabIndex = 62
        Me.Button223.Text = "<"
        Me.Button223.UseVisualStyleBackColor = True
        '
        'ComboBox59
        '
        Me.ComboBox59.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox59.FormattingEnabled = True
        Me.ComboBox59.Items.AddRange(New Object() {"本分类玩法", "所有分类玩法", "所有分类玩法(分类折叠)"})
        Me.ComboBox59.Location = New System.Drawing.Point(250, 464)
        Me.ComboBox59.Name = "ComboBox59"
        Me.ComboBox59.Size = New System.Drawing.Size(78, 20)
        Me.ComboBox59.TabIndex = 61
        '
        'Button224
        '
        Me.Button224.Location = New System.Drawing.Point(328, 463)
        Me.Button224.Name = "Button224"
        Me.Button224.Size = New System.Drawing.Size(86, 23)
        Me.Button224.TabIndex = 60
        Me.Button224.Text = "9999马上下注"
        Me.Button224.UseVisualStyleBackColor = True
        '
        'Button225
        '
        Me.Button225.Location = New System.Drawing.Point(46, 463)
        Me.Button225.Name = "Button225"
        Me.Button225.Size = New System.Drawing.Size(38, 23)
        Me.Button225.TabIndex = 59
        Me.Button225.Text = "后台"
        Me.Button225.UseVisualStyleBackColor = True
        '
        'Button226
        '
        Me.Button226.Location = New System.Drawing.Point(8, 463)
        Me.Button226.Name = "Button226"
        Me.Button226.Size = New System.Drawing.Size(38, 23)
        Me.Button226.TabIndex = 58
        Me.Button226.Text = "投注"
        Me.Button226.UseVisualStyleBackColor = True
        '
        'Button286
        '
        Me.Button286.Location = New System.Drawing.Point(192, 463)
        Me.Button286.Name = "Button286"
        Me.Button286.Size = New System.Drawing.Size(58, 23)
        Me.Button286.TabIndex = 57
        Me.Button286.Text = "数据中心"
        Me.Button286.UseVisualStyleBackColor = True
        '
        'GroupBox115
        '
        Me.GroupBox115.Controls.Add(Me.CheckBox142)
        Me.GroupBox115.Controls.Add(Me.CheckBox143)
        Me.GroupBox115.Controls.Add(Me.ComboBox72)
        Me.GroupBox115.Controls.Add(Me.Label243)
        Me.GroupBox115.Controls.Add(Me.Label258)
        Me.GroupBox115.Controls.Add(Me.Label270)
        Me.GroupBox115.Controls.Add(Me.NumericUpDown132)
        Me.GroupBox115.Controls.Add(Me.Label271)
        Me.GroupBox115.Controls.Add(Me.Button290)
        Me.GroupBox115.Controls.Add(Me.Label272)
        Me.GroupBox115.Controls.Add(Me.Label285)
        Me.GroupBox115.Controls.Add(Me.Label286)
        Me.GroupBox115.Controls.Add(Me.Label287)
        Me.GroupBox115.Controls.Add(Me.NumericUpDown133)
        Me.GroupBox115.Controls.Add(Me.NumericUpDown134)
        Me.GroupBox115.Controls.Add(Me.Label510)
        Me.GroupBox115.Controls.Add(Me.NumericUpDown135)
        Me.GroupBox115.Controls.Add(Me.NumericUpDown136)
        Me.GroupBox115.Controls.Add(Me.NumericUpDown137)
        Me.GroupBox115.Location = New System.Drawing.Point(5, 6)
        Me.GroupBox115.Name = "GroupBox115"
        Me.GroupBox115.Size = New System.Drawing.Size(821, 44)
        Me.GroupBox115.TabIndex = 55
        Me.GroupBox115.TabStop = False
        Me.GroupBox115.Text = "1分钟快3"
        '
        'CheckBox142
        '
        Me.CheckBox142.AutoSize = True
        Me.CheckBox142.Location = New System.Drawing.Point(667, 16)
        Me.CheckBox142.Name = "CheckBox142"
        Me.CheckBox142.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox142.TabIndex = 70
        Me.CheckBox142.Text = "产生停注"
        Me.CheckBox142.UseVisualStyleBackColor = True
        '
        'CheckBox143
        '
        Me.CheckBox143.AutoSize = True
        Me.CheckBox143.Location = New System.Drawing.Point(619, 16)
        Me.CheckBox143.Name = "CheckBox143"
        Me.CheckBox143.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox143.TabIndex = 69
        Me.CheckBox143.Text = "停注"
        Me.CheckBox143.UseVisualStyleBackColor = True
        '
        'ComboBox72
        '
        Me.ComboBox72.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox72.FormattingEnabled = True
        Me.ComboBox72.Items.AddRange(New Object() {"定时", "60秒", "65秒", "70秒", "75秒", "90秒", "", "120秒", "", "300秒", "", "", "", ""})
        Me.ComboBox72.Location = New System.Drawing.Point(547, 14)
        Me.ComboBox72.Name = "ComboBox72"
        Me.ComboBox72.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox72.TabIndex = 68
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Location = New System.Drawing.Point(530, 18)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(17, 12)
        Me.Label243.TabIndex = 67
        Me.Label243.Text = "秒"
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Location = New System.Drawing.Point(401, 18)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(17, 12)
        Me.Label258.TabIndex = 66
        Me.Label258.Text = "分"
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Location = New System.Drawing.Point(513, 18)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(17, 12)
        Me.Label270.TabIndex = 65
        Me.Label270.Text = "秒"
        '
        'NumericUpDown132
        '
        Me.NumericUpDown132.Location = New System.Drawing.Point(484, 14)
        Me.NumericUpDown132.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown132.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown132.Name = "NumericUpDown132"
        Me.NumericUpDown132.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown132.TabIndex = 64
        Me.NumericUpDown132.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Location = New System.Drawing.Point(247, 18)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(11, 12)
        Me.Label271.TabIndex = 62
        Me.Label271.Text = "～"
        '
        'Button290
        '
        Me.Button290.Location = New System.Drawing.Point(750, 13)
        Me.Button290.Name = "Button290"
        Me.Button290.Size = New System.Drawing.Size(65, 23)
        Me.Button290.TabIndex = 11
        Me.Button290.Text = "生成赔率"
        Me.Button290.UseVisualStyleBackColor = True
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Location = New System.Drawing.Point(113, 18)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(41, 12)
        Me.Label272.TabIndex = 63
        Me.Label272.Text = "开始秒"
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Location = New System.Drawing.Point(7, 18)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(53, 12)
        Me.Label285.TabIndex = 58
        Me.Label285.Text = " 生成每期"
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Location = New System.Drawing.Point(267, 18)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(77, 12)
        Me.Label286.TabIndex = 59
        Me.Label286.Text = "开奖当期前分"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Location = New System.Drawing.Point(456, 18)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(17, 12)
        Me.Label287.TabIndex = 60
        Me.Label287.Text = "秒"
        '
        'NumericUpDown133
        '
        Me.NumericUpDown133.Location = New System.Drawing.Point(418, 14)
        Me.NumericUpDown133.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown133.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown133.Name = "NumericUpDown133"
        Me.NumericUpDown133.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown133.TabIndex = 57
        Me.NumericUpDown133.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown134
        '
        Me.NumericUpDown134.Location = New System.Drawing.Point(344, 14)
        Me.NumericUpDown134.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown134.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown134.Name = "NumericUpDown134"
        Me.NumericUpDown134.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown134.TabIndex = 56
        Me.NumericUpDown134.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label510
        '
        Me.Label510.AutoSize = True
        Me.Label510.Location = New System.Drawing.Point(192, 18)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(17, 12)
        Me.Label510.TabIndex = 55
        Me.Label510.Text = "时"
        '
        'NumericUpDown135
        '
        Me.NumericUpDown135.Location = New System.Drawing.Point(209, 14)
        Me.NumericUpDown135.Name = "NumericUpDown135"
        Me.NumericUpDown135.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown135.TabIndex = 54
        Me.NumericUpDown135.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown136
        '
        Me.NumericUpDown136.Location = New System.Drawing.Point(154, 14)
        Me.NumericUpDown136.Name = "NumericUpDown136"
        Me.NumericUpDown136.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown136.TabIndex = 53
        Me.NumericUpDown136.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown137
        '
        Me.NumericUpDown137.Location = New System.Drawing.Point(60, 14)
        Me.NumericUpDown137.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.NumericUpDown137.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown137.Name = "NumericUpDown137"
        Me.NumericUpDown137.Size = New System.Drawing.Size(47, 21)
        Me.NumericUpDown137.TabIndex = 52
        Me.NumericUpDown137.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox68
        '
        Me.GroupBox68.Controls.Add(Me.Label267)
        Me.GroupBox68.Controls.Add(Me.NumericUpDown130)
        Me.GroupBox68.Controls.Add(Me.NumericUpDown131)
        Me.GroupBox68.Controls.Add(Me.Label268)
        Me.GroupBox68.Controls.Add(Me.Label269)
        Me.GroupBox68.Controls.Add(Me.Button289)
        Me.GroupBox68.Controls.Add(Me.CheckBox155)
        Me.GroupBox68.Controls.Add(Me.Label434)
        Me.GroupBox68.Controls.Add(Me.NumericUpDown253)
        Me.GroupBox68.Controls.Add(Me.NumericUpDown254)
        Me.GroupBox68.Controls.Add(Me.Label435)
        Me.GroupBox68.Controls.Add(Me.Label436)
        Me.GroupBox68.Location = New System.Drawing.Point(423, 55)
        Me.GroupBox68.Name = "GroupBox68"
        Me.GroupBox68.Size = New System.Drawing.Size(403, 53)
        Me.GroupBox68.TabIndex = 35
        Me.GroupBox68.TabStop = False
        Me.GroupBox68.Text = "开奖"
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Location = New System.Drawing.Point(243, 25)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(17, 12)
        Me.Label267.TabIndex = 27
        Me.Label267.Text = "秒"
        '
        'NumericUpDown130
        '
        Me.NumericUpDown130.Location = New System.Drawing.Point(214, 21)
        Me.NumericUpDown130.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown130.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown130.Name = "NumericUpDown130"
        Me.NumericUpDown130.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown130.TabIndex = 26
        Me.NumericUpDown130.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown131
        '
        Me.NumericUpDown131.Location = New System.Drawing.Point(174, 21)
        Me.NumericUpDown131.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown131.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown131.Name = "NumericUpDown131"
        Me.NumericUpDown131.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown131.TabIndex = 25
        Me.NumericUpDown131.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.Location = New System.Drawing.Point(203, 25)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(11, 12)
        Me.Label268.TabIndex = 24
        Me.Label268.Text = "～"
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Location = New System.Drawing.Point(145, 25)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(29, 12)
        Me.Label269.TabIndex = 23
        Me.Label269.Text = "间隔"
        '
        'Button289
        '
        Me.Button289.Location = New System.Drawing.Point(332, 20)
        Me.Button289.Name = "Button289"
        Me.Button289.Size = New System.Drawing.Size(65, 23)
        Me.Button289.TabIndex = 20
        Me.Button289.Text = "立即开奖"
        Me.Button289.UseVisualStyleBackColor = True
        '
        'CheckBox155
        '
        Me.CheckBox155.AutoSize = True
        Me.CheckBox155.Location = New System.Drawing.Point(260, 23)
        Me.CheckBox155.Name = "CheckBox155"
        Me.CheckBox155.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox155.TabIndex = 22
        Me.CheckBox155.Text = "连开设置"
        Me.CheckBox155.UseVisualStyleBackColor = True
        '
        'Label434
        '
        Me.Label434.AutoSize = True
        Me.Label434.Location = New System.Drawing.Point(104, 25)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(41, 12)
        Me.Label434.TabIndex = 16
        Me.Label434.Text = "开奖时"
        '
        'NumericUpDown253
        '
        Me.NumericUpDown253.Location = New System.Drawing.Point(75, 21)
        Me.NumericUpDown253.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown253.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown253.Name = "NumericUpDown253"
        Me.NumericUpDown253.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown253.TabIndex = 15
        Me.NumericUpDown253.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown254
        '
        Me.NumericUpDown254.Location = New System.Drawing.Point(35, 21)
        Me.NumericUpDown254.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown254.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown254.Name = "NumericUpDown254"
        Me.NumericUpDown254.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown254.TabIndex = 14
        Me.NumericUpDown254.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label435
        '
        Me.Label435.AutoSize = True
        Me.Label435.Location = New System.Drawing.Point(64, 25)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(11, 12)
        Me.Label435.TabIndex = 13
        Me.Label435.Text = "～"
        '
        'Label436
        '
        Me.Label436.AutoSize = True
        Me.Label436.Location = New System.Drawing.Point(6, 25)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(29, 12)
        Me.Label436.TabIndex = 12
        Me.Label436.Text = "投注"
        '
        'GroupBox66
        '
        Me.GroupBox66.Controls.Add(Me.TextBox102)
        Me.GroupBox66.Location = New System.Drawing.Point(423, 369)
        Me.GroupBox66.Name = "GroupBox66"
        Me.GroupBox66.Size = New System.Drawing.Size(403, 119)
        Me.GroupBox66.TabIndex = 33
        Me.GroupBox66.TabStop = False
        Me.GroupBox66.Text = "全选展开"
        '
        'TextBox102
        '
        Me.TextBox102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox102.Location = New System.Drawing.Point(3, 17)
        Me.TextBox102.Multiline = True
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox102.Size = New System.Drawing.Size(397, 99)
        Me.TextBox102.TabIndex = 0
        '
        'GroupBox67
        '
        Me.GroupBox67.Controls.Add(Me.Label512)
        Me.GroupBox67.Controls.Add(Me.Label513)
        Me.GroupBox67.Controls.Add(Me.NumericUpDown279)
        Me.GroupBox67.Controls.Add(Me.NumericUpDown280)
        Me.GroupBox67.Controls.Add(Me.DataGridView4)
        Me.GroupBox67.Controls.Add(Me.Label266)
        Me.GroupBox67.Controls.Add(Me.Button287)
        Me.GroupBox67.Controls.Add(Me.Button288)
        Me.GroupBox67.Controls.Add(Me.Button352)
        Me.GroupBox67.Controls.Add(Me.Button353)
        Me.GroupBox67.Controls.Add(Me.Button401)
        Me.GroupBox67.Controls.Add(Me.Label492)
        Me.GroupBox67.Controls.Add(Me.NumericUpDown126)
        Me.GroupBox67.Controls.Add(Me.NumericUpDown127)
        Me.GroupBox67.Controls.Add(Me.ComboBox73)
        Me.GroupBox67.Controls.Add(Me.Label511)
        Me.GroupBox67.Location = New System.Drawing.Point(423, 121)
        Me.GroupBox67.Name = "GroupBox67"
        Me.GroupBox67.Size = New System.Drawing.Size(403, 242)
        Me.GroupBox67.TabIndex = 27
        Me.GroupBox67.TabStop = False
        Me.GroupBox67.Text = "全选"
        '
        'Label512
        '
        Me.Label512.AutoSize = True
        Me.Label512.Location = New System.Drawing.Point(160, 189)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(53, 12)
        Me.Label512.TabIndex = 93
        Me.Label512.Text = "拒绝组数"
        '
        'Label513
        '
        Me.Label513.AutoSize = True
        Me.Label513.Location = New System.Drawing.Point(250, 189)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(11, 12)
        Me.Label513.TabIndex = 90
        Me.Label513.Text = "～"
        '
        'NumericUpDown279
        '
        Me.NumericUpDown279.Location = New System.Drawing.Point(213, 185)
        Me.NumericUpDown279.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown279.Name = "NumericUpDown279"
        Me.NumericUpDown279.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown279.TabIndex = 91
        '
        'NumericUpDown280
        '
        Me.NumericUpDown280.Location = New System.Drawing.Point(261, 185)
        Me.NumericUpDown280.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown280.Name = "NumericUpDown280"
        Me.NumericUpDown280.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown280.TabIndex = 92
        Me.NumericUpDown280.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.AllowUserToResizeColumns = False
        Me.DataGridView4.AllowUserToResizeRows = False
        Me.DataGridView4.BackgroundColor = System.Drawing.Color.White
    End Sub
End Class
