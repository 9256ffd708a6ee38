Partial Class Form1

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart48()
        Dim DataGridViewCellStyle152 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle153 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle154 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle155 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle156 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle157 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'TabPage32
        '
        Me.TabPage32.Controls.Add(Me.Panel42)
        Me.TabPage32.Controls.Add(Me.GroupBox133)
        Me.TabPage32.Controls.Add(Me.Button449)
        Me.TabPage32.Controls.Add(Me.GroupBox134)
        Me.TabPage32.Controls.Add(Me.Button448)
        Me.TabPage32.Controls.Add(Me.GroupBox135)
        Me.TabPage32.Controls.Add(Me.Button447)
        Me.TabPage32.Controls.Add(Me.GroupBox136)
        Me.TabPage32.Controls.Add(Me.GroupBox137)
        Me.TabPage32.Controls.Add(Me.Button444)
        Me.TabPage32.Controls.Add(Me.Button445)
        Me.TabPage32.Location = New System.Drawing.Point(4, 49)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage32.Size = New System.Drawing.Size(844, 551)
        Me.TabPage32.TabIndex = 16
        Me.TabPage32.Text = "计划兑奖"
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'Panel42
        '
        Me.Panel42.Controls.Add(Me.Button458)
        Me.Panel42.Controls.Add(Me.Label530)
        Me.Panel42.Controls.Add(Me.Button452)
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Location = New System.Drawing.Point(6, 6)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(300, 34)
        Me.Panel42.TabIndex = 10
        '
        'Button458
        '
        Me.Button458.Location = New System.Drawing.Point(196, 4)
        Me.Button458.Name = "Button458"
        Me.Button458.Size = New System.Drawing.Size(96, 25)
        Me.Button458.TabIndex = 2
        Me.Button458.Text = "复制计划和杀号"
        Me.Button458.UseVisualStyleBackColor = True
        '
        'Label530
        '
        Me.Label530.AutoSize = True
        Me.Label530.Location = New System.Drawing.Point(4, 10)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(53, 12)
        Me.Label530.TabIndex = 1
        Me.Label530.Text = "计划兑奖"
        '
        'Button452
        '
        Me.Button452.Location = New System.Drawing.Point(64, 4)
        Me.Button452.Name = "Button452"
        Me.Button452.Size = New System.Drawing.Size(126, 25)
        Me.Button452.TabIndex = 0
        Me.Button452.Text = "上期计划兑奖"
        Me.Button452.UseVisualStyleBackColor = True
        '
        'GroupBox133
        '
        Me.GroupBox133.Controls.Add(Me.RadioButton143)
        Me.GroupBox133.Controls.Add(Me.RadioButton144)
        Me.GroupBox133.Controls.Add(Me.RadioButton142)
        Me.GroupBox133.Controls.Add(Me.RadioButton141)
        Me.GroupBox133.Controls.Add(Me.RadioButton140)
        Me.GroupBox133.Location = New System.Drawing.Point(6, 46)
        Me.GroupBox133.Name = "GroupBox133"
        Me.GroupBox133.Size = New System.Drawing.Size(300, 70)
        Me.GroupBox133.TabIndex = 9
        Me.GroupBox133.TabStop = False
        Me.GroupBox133.Text = "计划玩法"
        '
        'RadioButton143
        '
        Me.RadioButton143.AutoSize = True
        Me.RadioButton143.Location = New System.Drawing.Point(6, 44)
        Me.RadioButton143.Name = "RadioButton143"
        Me.RadioButton143.Size = New System.Drawing.Size(72, 16)
        Me.RadioButton143.TabIndex = 4
        Me.RadioButton143.Text = "前二组选"
        Me.RadioButton143.UseVisualStyleBackColor = True
        '
        'RadioButton144
        '
        Me.RadioButton144.AutoSize = True
        Me.RadioButton144.Location = New System.Drawing.Point(106, 44)
        Me.RadioButton144.Name = "RadioButton144"
        Me.RadioButton144.Size = New System.Drawing.Size(72, 16)
        Me.RadioButton144.TabIndex = 3
        Me.RadioButton144.Text = "后二组选"
        Me.RadioButton144.UseVisualStyleBackColor = True
        '
        'RadioButton142
        '
        Me.RadioButton142.AutoSize = True
        Me.RadioButton142.Location = New System.Drawing.Point(206, 20)
        Me.RadioButton142.Name = "RadioButton142"
        Me.RadioButton142.Size = New System.Drawing.Size(60, 16)
        Me.RadioButton142.TabIndex = 2
        Me.RadioButton142.Text = "后三码"
        Me.RadioButton142.UseVisualStyleBackColor = True
        '
        'RadioButton141
        '
        Me.RadioButton141.AutoSize = True
        Me.RadioButton141.Location = New System.Drawing.Point(106, 20)
        Me.RadioButton141.Name = "RadioButton141"
        Me.RadioButton141.Size = New System.Drawing.Size(60, 16)
        Me.RadioButton141.TabIndex = 1
        Me.RadioButton141.Text = "中三码"
        Me.RadioButton141.UseVisualStyleBackColor = True
        '
        'RadioButton140
        '
        Me.RadioButton140.AutoSize = True
        Me.RadioButton140.Checked = True
        Me.RadioButton140.Location = New System.Drawing.Point(6, 20)
        Me.RadioButton140.Name = "RadioButton140"
        Me.RadioButton140.Size = New System.Drawing.Size(60, 16)
        Me.RadioButton140.TabIndex = 0
        Me.RadioButton140.TabStop = True
        Me.RadioButton140.Text = "前三码"
        Me.RadioButton140.UseVisualStyleBackColor = True
        '
        'Button449
        '
        Me.Button449.Location = New System.Drawing.Point(206, 122)
        Me.Button449.Name = "Button449"
        Me.Button449.Size = New System.Drawing.Size(100, 25)
        Me.Button449.TabIndex = 8
        Me.Button449.Text = "重置计划"
        Me.Button449.UseVisualStyleBackColor = True
        '
        'GroupBox134
        '
        Me.GroupBox134.Controls.Add(Me.CheckBox148)
        Me.GroupBox134.Controls.Add(Me.TextBox147)
        Me.GroupBox134.Controls.Add(Me.Label534)
        Me.GroupBox134.Controls.Add(Me.CheckBox147)
        Me.GroupBox134.Controls.Add(Me.NumericUpDown298)
        Me.GroupBox134.Controls.Add(Me.TextBox140)
        Me.GroupBox134.Controls.Add(Me.NumericUpDown297)
        Me.GroupBox134.Controls.Add(Me.Label532)
        Me.GroupBox134.Controls.Add(Me.Label531)
        Me.GroupBox134.Controls.Add(Me.TextBox144)
        Me.GroupBox134.Controls.Add(Me.Label535)
        Me.GroupBox134.Controls.Add(Me.TextBox145)
        Me.GroupBox134.Controls.Add(Me.TextBox143)
        Me.GroupBox134.Controls.Add(Me.Label536)
        Me.GroupBox134.Controls.Add(Me.Label537)
        Me.GroupBox134.Location = New System.Drawing.Point(6, 153)
        Me.GroupBox134.Name = "GroupBox134"
        Me.GroupBox134.Size = New System.Drawing.Size(300, 200)
        Me.GroupBox134.TabIndex = 7
        Me.GroupBox134.TabStop = False
        Me.GroupBox134.Text = "计划设置"
        '
        'CheckBox148
        '
        Me.CheckBox148.AutoSize = True
        Me.CheckBox148.Location = New System.Drawing.Point(6, 150)
        Me.CheckBox148.Name = "CheckBox148"
        Me.CheckBox148.Size = New System.Drawing.Size(120, 16)
        Me.CheckBox148.TabIndex = 14
        Me.CheckBox148.Text = "本期号码放在底部"
        Me.CheckBox148.UseVisualStyleBackColor = True
        '
        'TextBox147
        '
        Me.TextBox147.Location = New System.Drawing.Point(78, 172)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(216, 21)
        Me.TextBox147.TabIndex = 13
        '
        'Label534
        '
        Me.Label534.AutoSize = True
        Me.Label534.Location = New System.Drawing.Point(6, 176)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(53, 12)
        Me.Label534.TabIndex = 12
        Me.Label534.Text = "底部附言"
        '
        'CheckBox147
        '
        Me.CheckBox147.AutoSize = True
        Me.CheckBox147.Location = New System.Drawing.Point(6, 124)
        Me.CheckBox147.Name = "CheckBox147"
        Me.CheckBox147.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox147.TabIndex = 11
        Me.CheckBox147.Text = "只显示最近"
        Me.CheckBox147.UseVisualStyleBackColor = True
        '
        'NumericUpDown298
        '
        Me.NumericUpDown298.Location = New System.Drawing.Point(102, 122)
        Me.NumericUpDown298.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown298.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown298.Name = "NumericUpDown298"
        Me.NumericUpDown298.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDown298.TabIndex = 10
        Me.NumericUpDown298.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'TextBox140
        '
        Me.TextBox140.Location = New System.Drawing.Point(78, 18)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(216, 21)
        Me.TextBox140.TabIndex = 9
        Me.TextBox140.Text = "计划"
        '
        'NumericUpDown297
        '
        Me.NumericUpDown297.Location = New System.Drawing.Point(78, 44)
        Me.NumericUpDown297.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown297.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown297.Name = "NumericUpDown297"
        Me.NumericUpDown297.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDown297.TabIndex = 8
        Me.NumericUpDown297.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label532
        '
        Me.Label532.AutoSize = True
        Me.Label532.Location = New System.Drawing.Point(6, 48)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(53, 12)
        Me.Label532.TabIndex = 7
        Me.Label532.Text = "计划期数"
        '
        'Label531
        '
        Me.Label531.AutoSize = True
        Me.Label531.Location = New System.Drawing.Point(6, 22)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(53, 12)
        Me.Label531.TabIndex = 6
        Me.Label531.Text = "计划思路"
        '
        'TextBox144
        '
        Me.TextBox144.Location = New System.Drawing.Point(156, 70)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(60, 21)
        Me.TextBox144.TabIndex = 5
        Me.TextBox144.Text = "挂"
        '
        'Label535
        '
        Me.Label535.AutoSize = True
        Me.Label535.Location = New System.Drawing.Point(6, 74)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(53, 12)
        Me.Label535.TabIndex = 4
        Me.Label535.Text = "中出标记"
        '
        'TextBox145
        '
        Me.TextBox145.Location = New System.Drawing.Point(78, 70)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(40, 21)
        Me.TextBox145.TabIndex = 3
        Me.TextBox145.Text = "中"
        '
        'TextBox143
        '
        Me.TextBox143.Location = New System.Drawing.Point(78, 96)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(60, 21)
        Me.TextBox143.TabIndex = 2
        Me.TextBox143.Text = "等开"
        '
        'Label536
        '
        Me.Label536.AutoSize = True
        Me.Label536.Location = New System.Drawing.Point(124, 74)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(29, 12)
        Me.Label536.TabIndex = 1
        Me.Label536.Text = "未中"
        '
        'Label537
        '
        Me.Label537.AutoSize = True
        Me.Label537.Location = New System.Drawing.Point(6, 100)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(53, 12)
        Me.Label537.TabIndex = 0
        Me.Label537.Text = "等开标记"
        '
        'Button448
        '
        Me.Button448.Location = New System.Drawing.Point(6, 122)
        Me.Button448.Name = "Button448"
        Me.Button448.Size = New System.Drawing.Size(96, 25)
        Me.Button448.TabIndex = 6
        Me.Button448.Text = "粘贴号码"
        Me.Button448.UseVisualStyleBackColor = True
        '
        'GroupBox135
        '
        Me.GroupBox135.Controls.Add(Me.QQ_dgv1)
        Me.GroupBox135.Controls.Add(Me.QQ_Button1)
        Me.GroupBox135.Controls.Add(Me.QQ_Button2)
        Me.GroupBox135.Controls.Add(Me.Label538)
        Me.GroupBox135.Controls.Add(Me.QQ_Button3)
        Me.GroupBox135.Controls.Add(Me.QQ_Button4)
        Me.GroupBox135.Location = New System.Drawing.Point(6, 359)
        Me.GroupBox135.Name = "GroupBox135"
        Me.GroupBox135.Size = New System.Drawing.Size(300, 186)
        Me.GroupBox135.TabIndex = 5
        Me.GroupBox135.TabStop = False
        Me.GroupBox135.Text = "号码备选"
        '
        'QQ_dgv1
        '
        Me.QQ_dgv1.AllowUserToAddRows = False
        Me.QQ_dgv1.AllowUserToResizeRows = False
        Me.QQ_dgv1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle152.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle152.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle152.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle152.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle152.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle152.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle152.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QQ_dgv1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle152
        Me.QQ_dgv1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.QQ_dgv1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn38, Me.DataGridViewTextBoxColumn85})
        Me.QQ_dgv1.EnableHeadersVisualStyles = False
        Me.QQ_dgv1.Location = New System.Drawing.Point(6, 36)
        Me.QQ_dgv1.Name = "QQ_dgv1"
        Me.QQ_dgv1.RowHeadersVisible = False
        DataGridViewCellStyle153.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle153.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle153.SelectionForeColor = System.Drawing.Color.Blue
        Me.QQ_dgv1.RowsDefaultCellStyle = DataGridViewCellStyle153
        Me.QQ_dgv1.RowTemplate.Height = 18
        Me.QQ_dgv1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.QQ_dgv1.Size = New System.Drawing.Size(206, 144)
        Me.QQ_dgv1.TabIndex = 0
        '
        'DataGridViewCheckBoxColumn38
        '
        Me.DataGridViewCheckBoxColumn38.HeaderText = "选"
        Me.DataGridViewCheckBoxColumn38.Name = "DataGridViewCheckBoxColumn38"
        Me.DataGridViewCheckBoxColumn38.Width = 30
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn85.HeaderText = "号码"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'QQ_Button1
        '
        Me.QQ_Button1.Location = New System.Drawing.Point(218, 36)
        Me.QQ_Button1.Name = "QQ_Button1"
        Me.QQ_Button1.Size = New System.Drawing.Size(76, 25)
        Me.QQ_Button1.TabIndex = 1
        Me.QQ_Button1.Text = "存入备选"
        Me.QQ_Button1.UseVisualStyleBackColor = True
        '
        'QQ_Button2
        '
        Me.QQ_Button2.Location = New System.Drawing.Point(218, 67)
        Me.QQ_Button2.Name = "QQ_Button2"
        Me.QQ_Button2.Size = New System.Drawing.Size(76, 25)
        Me.QQ_Button2.TabIndex = 2
        Me.QQ_Button2.Text = "删除选中"
        Me.QQ_Button2.UseVisualStyleBackColor = True
        '
        'Label538
        '
        Me.Label538.AutoSize = True
        Me.Label538.Location = New System.Drawing.Point(6, 18)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(173, 12)
        Me.Label538.TabIndex = 3
        Me.Label538.Text = "存下当前号码，勾选后取回计划"
        '
        'QQ_Button3
        '
        Me.QQ_Button3.Location = New System.Drawing.Point(218, 98)
        Me.QQ_Button3.Name = "QQ_Button3"
        Me.QQ_Button3.Size = New System.Drawing.Size(76, 25)
        Me.QQ_Button3.TabIndex = 4
        Me.QQ_Button3.Text = "全选"
        Me.QQ_Button3.UseVisualStyleBackColor = True
        '
        'QQ_Button4
        '
        Me.QQ_Button4.Location = New System.Drawing.Point(218, 129)
        Me.QQ_Button4.Name = "QQ_Button4"
        Me.QQ_Button4.Size = New System.Drawing.Size(76, 25)
        Me.QQ_Button4.TabIndex = 5
        Me.QQ_Button4.Text = "取回计划"
        Me.QQ_Button4.UseVisualStyleBackColor = True
        '
        'Button447
        '
        Me.Button447.Location = New System.Drawing.Point(108, 122)
        Me.Button447.Name = "Button447"
        Me.Button447.Size = New System.Drawing.Size(92, 25)
        Me.Button447.TabIndex = 4
        Me.Button447.Text = "复制号码"
        Me.Button447.UseVisualStyleBackColor = True
        '
        'GroupBox136
        '
        Me.GroupBox136.Controls.Add(Me.TextBox146)
        Me.GroupBox136.Location = New System.Drawing.Point(312, 6)
        Me.GroupBox136.Name = "GroupBox136"
        Me.GroupBox136.Size = New System.Drawing.Size(526, 140)
        Me.GroupBox136.TabIndex = 3
        Me.GroupBox136.TabStop = False
        Me.GroupBox136.Text = "当前号码"
        '
        'TextBox146
        '
        Me.TextBox146.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox146.Location = New System.Drawing.Point(3, 17)
        Me.TextBox146.Multiline = True
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox146.Size = New System.Drawing.Size(520, 120)
        Me.TextBox146.TabIndex = 0
        '
        'GroupBox137
        '
        Me.GroupBox137.Controls.Add(Me.TextBox141)
        Me.GroupBox137.Location = New System.Drawing.Point(312, 152)
        Me.GroupBox137.Name = "GroupBox137"
        Me.GroupBox137.Size = New System.Drawing.Size(526, 362)
        Me.GroupBox137.TabIndex = 2
        Me.GroupBox137.TabStop = False
        Me.GroupBox137.Text = "计划记录"
        '
        'TextBox141
        '
        Me.TextBox141.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox141.Location = New System.Drawing.Point(3, 17)
        Me.TextBox141.Multiline = True
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.ReadOnly = True
        Me.TextBox141.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox141.Size = New System.Drawing.Size(520, 342)
        Me.TextBox141.TabIndex = 0
        '
        'Button444
        '
        Me.Button444.Location = New System.Drawing.Point(640, 520)
        Me.Button444.Name = "Button444"
        Me.Button444.Size = New System.Drawing.Size(96, 25)
        Me.Button444.TabIndex = 1
        Me.Button444.Text = "保存计划"
        Me.Button444.UseVisualStyleBackColor = True
        '
        'Button445
        '
        Me.Button445.Location = New System.Drawing.Point(742, 520)
        Me.Button445.Name = "Button445"
        Me.Button445.Size = New System.Drawing.Size(96, 25)
        Me.Button445.TabIndex = 0
        Me.Button445.Text = "复制计划"
        Me.Button445.UseVisualStyleBackColor = True
        '
        'TabPage33
        '
        Me.TabPage33.Controls.Add(Me.CheckBox241)
        Me.TabPage33.Controls.Add(Me.Button596)
        Me.TabPage33.Controls.Add(Me.CheckBox240)
        Me.TabPage33.Controls.Add(Me.CheckBox239)
        Me.TabPage33.Controls.Add(Me.NumericUpDown370)
        Me.TabPage33.Controls.Add(Me.Label669)
        Me.TabPage33.Controls.Add(Me.NumericUpDown369)
        Me.TabPage33.Controls.Add(Me.Label668)
        Me.TabPage33.Controls.Add(Me.NumericUpDown368)
        Me.TabPage33.Controls.Add(Me.Label667)
        Me.TabPage33.Controls.Add(Me.RadioButton170)
        Me.TabPage33.Controls.Add(Me.CheckBox233)
        Me.TabPage33.Controls.Add(Me.Button567)
        Me.TabPage33.Controls.Add(Me.Button464)
        Me.TabPage33.Controls.Add(Me.Button456)
        Me.TabPage33.Controls.Add(Me.CheckBox152)
        Me.TabPage33.Controls.Add(Me.CheckBox151)
        Me.TabPage33.Controls.Add(Me.Button446)
        Me.TabPage33.Controls.Add(Me.Button455)
        Me.TabPage33.Controls.Add(Me.Button454)
        Me.TabPage33.Controls.Add(Me.NumericUpDown302)
        Me.TabPage33.Controls.Add(Me.Label543)
        Me.TabPage33.Controls.Add(Me.GroupBox139)
        Me.TabPage33.Controls.Add(Me.Button453)
        Me.TabPage33.Controls.Add(Me.GroupBox138)
        Me.TabPage33.Controls.Add(Me.Button42)
        Me.TabPage33.Controls.Add(Me.ComboBox75)
        Me.TabPage33.Controls.Add(Me.Label542)
        Me.TabPage33.Controls.Add(Me.RadioButton146)
        Me.TabPage33.Controls.Add(Me.RadioButton145)
        Me.TabPage33.Controls.Add(Me.NumericUpDown301)
        Me.TabPage33.Controls.Add(Me.Label541)
        Me.TabPage33.Controls.Add(Me.ComboBox74)
        Me.TabPage33.Controls.Add(Me.Label540)
        Me.TabPage33.Location = New System.Drawing.Point(4, 49)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage33.Size = New System.Drawing.Size(844, 551)
        Me.TabPage33.TabIndex = 17
        Me.TabPage33.Text = "条件提取"
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'CheckBox241
        '
        Me.CheckBox241.AutoSize = True
        Me.CheckBox241.Location = New System.Drawing.Point(714, 494)
        Me.CheckBox241.Name = "CheckBox241"
        Me.CheckBox241.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox241.TabIndex = 33
        Me.CheckBox241.Text = "先清空"
        Me.CheckBox241.UseVisualStyleBackColor = True
        '
        'Button596
        '
        Me.Button596.Location = New System.Drawing.Point(620, 490)
        Me.Button596.Name = "Button596"
        Me.Button596.Size = New System.Drawing.Size(88, 25)
        Me.Button596.TabIndex = 32
        Me.Button596.Text = "到大底走势"
        Me.Button596.UseVisualStyleBackColor = True
        '
        'CheckBox240
        '
        Me.CheckBox240.AutoSize = True
        Me.CheckBox240.Location = New System.Drawing.Point(90, 56)
        Me.CheckBox240.Name = "CheckBox240"
        Me.CheckBox240.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox240.TabIndex = 31
        Me.CheckBox240.Text = "需间隔"
        Me.CheckBox240.UseVisualStyleBackColor = True
        '
        'CheckBox239
        '
        Me.CheckBox239.AutoSize = True
        Me.CheckBox239.Location = New System.Drawing.Point(8, 56)
        Me.CheckBox239.Name = "CheckBox239"
        Me.CheckBox239.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox239.TabIndex = 30
        Me.CheckBox239.Text = "粘贴去重"
        Me.CheckBox239.UseVisualStyleBackColor = True
        '
        'NumericUpDown370
        '
        Me.NumericUpDown370.Location = New System.Drawing.Point(400, 52)
        Me.NumericUpDown370.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown370.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown370.Name = "NumericUpDown370"
        Me.NumericUpDown370.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown370.TabIndex = 29
        Me.NumericUpDown370.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label669
        '
        Me.Label669.AutoSize = True
        Me.Label669.Location = New System.Drawing.Point(629, 56)
        Me.Label669.Name = "Label669"
        Me.Label669.Size = New System.Drawing.Size(11, 12)
        Me.Label669.TabIndex = 28
        Me.Label669.Text = "%"
        '
        'NumericUpDown369
        '
        Me.NumericUpDown369.Location = New System.Drawing.Point(578, 52)
        Me.NumericUpDown369.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown369.Name = "NumericUpDown369"
        Me.NumericUpDown369.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown369.TabIndex = 27
        Me.NumericUpDown369.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label668
        '
        Me.Label668.AutoSize = True
        Me.Label668.Location = New System.Drawing.Point(551, 56)
        Me.Label668.Name = "Label668"
        Me.Label668.Size = New System.Drawing.Size(23, 12)
        Me.Label668.TabIndex = 26
        Me.Label668.Text = "%至"
        '
        'NumericUpDown368
        '
        Me.NumericUpDown368.Location = New System.Drawing.Point(500, 52)
        Me.NumericUpDown368.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown368.Name = "NumericUpDown368"
        Me.NumericUpDown368.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown368.TabIndex = 25
        Me.NumericUpDown368.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label667
        '
        Me.Label667.AutoSize = True
        Me.Label667.Location = New System.Drawing.Point(451, 56)
        Me.Label667.Name = "Label667"
        Me.Label667.Size = New System.Drawing.Size(41, 12)
        Me.Label667.TabIndex = 24
        Me.Label667.Text = "期命中"
        '
        'RadioButton170
        '
        Me.RadioButton170.AutoSize = True
        Me.RadioButton170.Location = New System.Drawing.Point(342, 54)
        Me.RadioButton170.Name = "RadioButton170"
        Me.RadioButton170.Size = New System.Drawing.Size(48, 16)
        Me.RadioButton170.TabIndex = 23
        Me.RadioButton170.Text = "比例"
        Me.RadioButton170.UseVisualStyleBackColor = True
        '
        'CheckBox233
        '
        Me.CheckBox233.AutoSize = True
        Me.CheckBox233.Location = New System.Drawing.Point(714, 524)
        Me.CheckBox233.Name = "CheckBox233"
        Me.CheckBox233.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox233.TabIndex = 22
        Me.CheckBox233.Text = "先清空"
        Me.CheckBox233.UseVisualStyleBackColor = True
        '
        'Button567
        '
        Me.Button567.Location = New System.Drawing.Point(620, 520)
        Me.Button567.Name = "Button567"
        Me.Button567.Size = New System.Drawing.Size(88, 25)
        Me.Button567.TabIndex = 21
        Me.Button567.Text = "到历史过滤"
        Me.Button567.UseVisualStyleBackColor = True
        '
        'Button464
        '
        Me.Button464.Location = New System.Drawing.Point(524, 490)
        Me.Button464.Name = "Button464"
        Me.Button464.Size = New System.Drawing.Size(90, 25)
        Me.Button464.TabIndex = 20
        Me.Button464.Text = "复制未过条件"
        Me.Button464.UseVisualStyleBackColor = True
        '
        'Button456
        '
        Me.Button456.Location = New System.Drawing.Point(524, 520)
        Me.Button456.Name = "Button456"
        Me.Button456.Size = New System.Drawing.Size(90, 25)
        Me.Button456.TabIndex = 19
        Me.Button456.Text = "复制选中"
        Me.Button456.UseVisualStyleBackColor = True
        '
        'CheckBox152
        '
        Me.CheckBox152.AutoSize = True
        Me.CheckBox152.Location = New System.Drawing.Point(714, 464)
        Me.CheckBox152.Name = "CheckBox152"
        Me.CheckBox152.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox152.TabIndex = 18
        Me.CheckBox152.Text = "先清空"
        Me.CheckBox152.UseVisualStyleBackColor = True
        '
        'CheckBox151
        '
        Me.CheckBox151.AutoSize = True
        Me.CheckBox151.Location = New System.Drawing.Point(96, 494)
        Me.CheckBox151.Name = "CheckBox151"
        Me.CheckBox151.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox151.TabIndex = 17
        Me.CheckBox151.Text = "先清空"
        Me.CheckBox151.UseVisualStyleBackColor = True
        '
        'Button446
        '
        Me.Button446.Location = New System.Drawing.Point(176, 490)
        Me.Button446.Name = "Button446"
        Me.Button446.Size = New System.Drawing.Size(100, 55)
        Me.Button446.TabIndex = 16
        Me.Button446.Text = "历史检测"
        Me.Button446.UseVisualStyleBackColor = True
        '
        'Button455
        '
        Me.Button455.Location = New System.Drawing.Point(620, 460)
        Me.Button455.Name = "Button455"
        Me.Button455.Size = New System.Drawing.Size(88, 25)
        Me.Button455.TabIndex = 15
        Me.Button455.Text = "到交集工具"
        Me.Button455.UseVisualStyleBackColor = True
        '
        'Button454
        '
        Me.Button454.Location = New System.Drawing.Point(6, 520)
        Me.Button454.Name = "Button454"
        Me.Button454.Size = New System.Drawing.Size(84, 25)
        Me.Button454.TabIndex = 14
        Me.Button454.Text = "全部清空"
        Me.Button454.UseVisualStyleBackColor = True
        '
        'NumericUpDown302
        '
        Me.NumericUpDown302.Location = New System.Drawing.Point(519, 24)
        Me.NumericUpDown302.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown302.Name = "NumericUpDown302"
        Me.NumericUpDown302.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown302.TabIndex = 13
        Me.NumericUpDown302.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label543
        '
        Me.Label543.AutoSize = True
        Me.Label543.Location = New System.Drawing.Point(570, 28)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(17, 12)
        Me.Label543.TabIndex = 12
        Me.Label543.Text = "期"
        '
        'GroupBox139
        '
        Me.GroupBox139.Controls.Add(Me.dgv提取结果)
        Me.GroupBox139.Location = New System.Drawing.Point(426, 80)
        Me.GroupBox139.Name = "GroupBox139"
        Me.GroupBox139.Size = New System.Drawing.Size(410, 374)
        Me.GroupBox139.TabIndex = 11
        Me.GroupBox139.TabStop = False
        Me.GroupBox139.Text = "结果()"
        '
        'dgv提取结果
        '
        Me.dgv提取结果.AllowUserToAddRows = False
        Me.dgv提取结果.AllowUserToResizeRows = False
        Me.dgv提取结果.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle154.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle154.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle154.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle154.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle154.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle154.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle154.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv提取结果.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle154
        Me.dgv提取结果.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv提取结果.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89})
        Me.dgv提取结果.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv提取结果.EnableHeadersVisualStyles = False
        Me.dgv提取结果.Location = New System.Drawing.Point(3, 17)
        Me.dgv提取结果.Name = "dgv提取结果"
        Me.dgv提取结果.RowHeadersVisible = False
        DataGridViewCellStyle155.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle155.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle155.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv提取结果.RowsDefaultCellStyle = DataGridViewCellStyle155
        Me.dgv提取结果.RowTemplate.Height = 18
        Me.dgv提取结果.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv提取结果.Size = New System.Drawing.Size(404, 354)
        Me.dgv提取结果.TabIndex = 0
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.HeaderText = "序号"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn88.Width = 40
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn89.HeaderText = "条件"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Button453
        '
        Me.Button453.Location = New System.Drawing.Point(524, 460)
        Me.Button453.Name = "Button453"
        Me.Button453.Size = New System.Drawing.Size(90, 25)
        Me.Button453.TabIndex = 10
        Me.Button453.Text = "复制全部"
        Me.Button453.UseVisualStyleBackColor = True
        '
        'GroupBox138
        '
        Me.GroupBox138.Controls.Add(Me.dgv条件提取)
        Me.GroupBox138.Location = New System.Drawing.Point(6, 80)
        Me.GroupBox138.Name = "GroupBox138"
        Me.GroupBox138.Size = New System.Drawing.Size(410, 404)
        Me.GroupBox138.TabIndex = 9
        Me.GroupBox138.TabStop = False
        Me.GroupBox138.Text = "条-选()"
        '
        'dgv条件提取
        '
        Me.dgv条件提取.AllowUserToAddRows = False
        Me.dgv条件提取.AllowUserToResizeRows = False
        Me.dgv条件提取.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle156.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle156.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle156.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle156.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle156.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle156.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle156.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv条件提取.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle156
        Me.dgv条件提取.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv条件提取.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87})
        Me.dgv条件提取.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv条件提取.EnableHeadersVisualStyles = False
        Me.dgv条件提取.Location = New System.Drawing.Point(3, 17)
        Me.dgv条件提取.Name = "dgv条件提取"
        Me.dgv条件提取.RowHeadersVisible = False
        DataGridViewCellStyle157.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle157.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle157.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv条件提取.RowsDefaultCellStyle = DataGridViewCellStyle157
        Me.dgv条件提取.RowTemplate.Height = 18
        Me.dgv条件提取.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv条件提取.Size = New System.Drawing.Size(404, 384)
        Me.dgv条件提取.TabIndex = 0
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.HeaderText = "序号"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn86.Width = 40
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn87.HeaderText = "条件"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(6, 490)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(84, 25)
        Me.Button42.TabIndex = 8
        Me.Button42.Text = "粘贴条件"
        Me.Button42.UseVisualStyleBackColor = True
    End Sub
End Class
