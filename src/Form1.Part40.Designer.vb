Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart40()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'NumericUpDown179
        '
        Me.NumericUpDown179.Size = New System.Drawing.Size(47, 21)
        Me.NumericUpDown179.TabIndex = 52
        Me.NumericUpDown179.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox85
        '
        Me.GroupBox85.Controls.Add(Me.TextBox127)
        Me.GroupBox85.Location = New System.Drawing.Point(423, 369)
        Me.GroupBox85.Name = "GroupBox85"
        Me.GroupBox85.Size = New System.Drawing.Size(403, 119)
        Me.GroupBox85.TabIndex = 63
        Me.GroupBox85.TabStop = False
        Me.GroupBox85.Text = "范围请以=~空格换行"
        '
        'TextBox127
        '
        Me.TextBox127.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox127.Location = New System.Drawing.Point(3, 17)
        Me.TextBox127.Multiline = True
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox127.Size = New System.Drawing.Size(397, 99)
        Me.TextBox127.TabIndex = 0
        '
        'GroupBox88
        '
        Me.GroupBox88.Controls.Add(Me.TabControl13)
        Me.GroupBox88.Location = New System.Drawing.Point(5, 55)
        Me.GroupBox88.Name = "GroupBox88"
        Me.GroupBox88.Size = New System.Drawing.Size(412, 404)
        Me.GroupBox88.TabIndex = 55
        Me.GroupBox88.TabStop = False
        Me.GroupBox88.Text = "受攻击"
        '
        'TabControl13
        '
        Me.TabControl13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl13.Location = New System.Drawing.Point(3, 17)
        Me.TabControl13.Name = "TabControl13"
        Me.TabControl13.SelectedIndex = 0
        Me.TabControl13.Size = New System.Drawing.Size(406, 384)
        Me.TabControl13.TabIndex = 0
        '
        'Button412
        '
        Me.Button412.Location = New System.Drawing.Point(84, 462)
        Me.Button412.Name = "Button412"
        Me.Button412.Size = New System.Drawing.Size(86, 23)
        Me.Button412.TabIndex = 73
        Me.Button412.Text = "保存数据"
        Me.Button412.UseVisualStyleBackColor = True
        '
        'TabPage31
        '
        Me.TabPage31.Controls.Add(Me.Button247)
        Me.TabPage31.Controls.Add(Me.ComboBox66)
        Me.TabPage31.Controls.Add(Me.Button248)
        Me.TabPage31.Controls.Add(Me.Button249)
        Me.TabPage31.Controls.Add(Me.Button250)
        Me.TabPage31.Controls.Add(Me.Button321)
        Me.TabPage31.Controls.Add(Me.Button413)
        Me.TabPage31.Controls.Add(Me.GroupBox91)
        Me.TabPage31.Controls.Add(Me.GroupBox90)
        Me.TabPage31.Controls.Add(Me.GroupBox122)
        Me.TabPage31.Controls.Add(Me.GroupBox89)
        Me.TabPage31.Controls.Add(Me.GroupBox92)
        Me.TabPage31.Location = New System.Drawing.Point(4, 49)
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.Size = New System.Drawing.Size(830, 492)
        Me.TabPage31.TabIndex = 18
        Me.TabPage31.Text = "当前"
        Me.TabPage31.UseVisualStyleBackColor = True
        '
        'Button247
        '
        Me.Button247.Location = New System.Drawing.Point(170, 462)
        Me.Button247.Name = "Button247"
        Me.Button247.Size = New System.Drawing.Size(22, 23)
        Me.Button247.TabIndex = 69
        Me.Button247.Text = "<"
        Me.Button247.UseVisualStyleBackColor = True
        '
        'ComboBox66
        '
        Me.ComboBox66.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox66.FormattingEnabled = True
        Me.ComboBox66.Items.AddRange(New Object() {"当时玩家等级", "跟随小怪等级", "跟随属性数据"})
        Me.ComboBox66.Location = New System.Drawing.Point(250, 463)
        Me.ComboBox66.Name = "ComboBox66"
        Me.ComboBox66.Size = New System.Drawing.Size(78, 20)
        Me.ComboBox66.TabIndex = 68
        '
        'Button248
        '
        Me.Button248.Location = New System.Drawing.Point(328, 462)
        Me.Button248.Name = "Button248"
        Me.Button248.Size = New System.Drawing.Size(86, 23)
        Me.Button248.TabIndex = 67
        Me.Button248.Text = "导入数据"
        Me.Button248.UseVisualStyleBackColor = True
        '
        'Button249
        '
        Me.Button249.Location = New System.Drawing.Point(46, 462)
        Me.Button249.Name = "Button249"
        Me.Button249.Size = New System.Drawing.Size(38, 23)
        Me.Button249.TabIndex = 66
        Me.Button249.Text = "添加"
        Me.Button249.UseVisualStyleBackColor = True
        '
        'Button250
        '
        Me.Button250.Location = New System.Drawing.Point(8, 462)
        Me.Button250.Name = "Button250"
        Me.Button250.Size = New System.Drawing.Size(38, 23)
        Me.Button250.TabIndex = 65
        Me.Button250.Text = "删除"
        Me.Button250.UseVisualStyleBackColor = True
        '
        'Button321
        '
        Me.Button321.Location = New System.Drawing.Point(192, 462)
        Me.Button321.Name = "Button321"
        Me.Button321.Size = New System.Drawing.Size(58, 23)
        Me.Button321.TabIndex = 64
        Me.Button321.Text = "导出数据"
        Me.Button321.UseVisualStyleBackColor = True
        '
        'Button413
        '
        Me.Button413.Location = New System.Drawing.Point(84, 462)
        Me.Button413.Name = "Button413"
        Me.Button413.Size = New System.Drawing.Size(86, 23)
        Me.Button413.TabIndex = 63
        Me.Button413.Text = "保存数据"
        Me.Button413.UseVisualStyleBackColor = True
        '
        'GroupBox91
        '
        Me.GroupBox91.Controls.Add(Me.Label364)
        Me.GroupBox91.Controls.Add(Me.Label365)
        Me.GroupBox91.Controls.Add(Me.NumericUpDown180)
        Me.GroupBox91.Controls.Add(Me.NumericUpDown181)
        Me.GroupBox91.Controls.Add(Me.DataGridView11)
        Me.GroupBox91.Controls.Add(Me.Label498)
        Me.GroupBox91.Controls.Add(Me.Button322)
        Me.GroupBox91.Controls.Add(Me.Button323)
        Me.GroupBox91.Controls.Add(Me.Button366)
        Me.GroupBox91.Controls.Add(Me.Button367)
        Me.GroupBox91.Controls.Add(Me.Button386)
        Me.GroupBox91.Controls.Add(Me.Label518)
        Me.GroupBox91.Controls.Add(Me.NumericUpDown285)
        Me.GroupBox91.Controls.Add(Me.NumericUpDown286)
        Me.GroupBox91.Controls.Add(Me.ComboBox33)
        Me.GroupBox91.Controls.Add(Me.Label519)
        Me.GroupBox91.Location = New System.Drawing.Point(423, 121)
        Me.GroupBox91.Name = "GroupBox91"
        Me.GroupBox91.Size = New System.Drawing.Size(403, 242)
        Me.GroupBox91.TabIndex = 62
        Me.GroupBox91.TabStop = False
        Me.GroupBox91.Text = "下属随机"
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Location = New System.Drawing.Point(160, 189)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(53, 12)
        Me.Label364.TabIndex = 93
        Me.Label364.Text = "生命临界"
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Location = New System.Drawing.Point(250, 189)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(11, 12)
        Me.Label365.TabIndex = 90
        Me.Label365.Text = "-"
        '
        'NumericUpDown180
        '
        Me.NumericUpDown180.Location = New System.Drawing.Point(213, 185)
        Me.NumericUpDown180.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown180.Name = "NumericUpDown180"
        Me.NumericUpDown180.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown180.TabIndex = 91
        '
        'NumericUpDown181
        '
        Me.NumericUpDown181.Location = New System.Drawing.Point(261, 185)
        Me.NumericUpDown181.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown181.Name = "NumericUpDown181"
        Me.NumericUpDown181.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown181.TabIndex = 92
        Me.NumericUpDown181.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DataGridView11
        '
        Me.DataGridView11.AllowUserToAddRows = False
        Me.DataGridView11.AllowUserToDeleteRows = False
        Me.DataGridView11.AllowUserToResizeColumns = False
        Me.DataGridView11.AllowUserToResizeRows = False
        Me.DataGridView11.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn75, Me.DataGridViewCheckBoxColumn32})
        Me.DataGridView11.EnableHeadersVisualStyles = False
        Me.DataGridView11.Location = New System.Drawing.Point(3, 17)
        Me.DataGridView11.Name = "DataGridView11"
        Me.DataGridView11.RowHeadersVisible = False
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView11.RowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView11.RowTemplate.Height = 18
        Me.DataGridView11.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView11.Size = New System.Drawing.Size(397, 161)
        Me.DataGridView11.TabIndex = 89
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn61.HeaderText = "编号"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn61.Width = 35
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn62.HeaderText = "怪物名称"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn75.HeaderText = "概率"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn75.Width = 60
        '
        'DataGridViewCheckBoxColumn32
        '
        Me.DataGridViewCheckBoxColumn32.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewCheckBoxColumn32.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn32.HeaderText = "开"
        Me.DataGridViewCheckBoxColumn32.Name = "DataGridViewCheckBoxColumn32"
        Me.DataGridViewCheckBoxColumn32.Width = 35
        '
        'Label498
        '
        Me.Label498.AutoSize = True
        Me.Label498.Location = New System.Drawing.Point(22, 189)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(53, 12)
        Me.Label498.TabIndex = 88
        Me.Label498.Text = "下属数量"
        '
        'Button322
        '
        Me.Button322.Location = New System.Drawing.Point(22, 210)
        Me.Button322.Name = "Button322"
        Me.Button322.Size = New System.Drawing.Size(40, 23)
        Me.Button322.TabIndex = 87
        Me.Button322.Text = "删除"
        Me.Button322.UseVisualStyleBackColor = True
        '
        'Button323
        '
        Me.Button323.Location = New System.Drawing.Point(154, 210)
        Me.Button323.Name = "Button323"
        Me.Button323.Size = New System.Drawing.Size(27, 23)
        Me.Button323.TabIndex = 86
        Me.Button323.Text = "清"
        Me.Button323.UseVisualStyleBackColor = True
        '
        'Button366
        '
        Me.Button366.Location = New System.Drawing.Point(127, 210)
        Me.Button366.Name = "Button366"
        Me.Button366.Size = New System.Drawing.Size(27, 23)
        Me.Button366.TabIndex = 85
        Me.Button366.Text = "加"
        Me.Button366.UseVisualStyleBackColor = True
        '
        'Button367
        '
        Me.Button367.Location = New System.Drawing.Point(224, 210)
        Me.Button367.Name = "Button367"
        Me.Button367.Size = New System.Drawing.Size(61, 23)
        Me.Button367.TabIndex = 84
        Me.Button367.Text = "导出数据"
        Me.Button367.UseVisualStyleBackColor = True
        '
        'Button386
        '
        Me.Button386.Location = New System.Drawing.Point(187, 210)
        Me.Button386.Name = "Button386"
        Me.Button386.Size = New System.Drawing.Size(37, 23)
        Me.Button386.TabIndex = 83
        Me.Button386.Text = "添加"
        Me.Button386.UseVisualStyleBackColor = True
        '
        'Label518
        '
        Me.Label518.AutoSize = True
        Me.Label518.Location = New System.Drawing.Point(112, 189)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(11, 12)
        Me.Label518.TabIndex = 80
        Me.Label518.Text = "-"
        '
        'NumericUpDown285
        '
        Me.NumericUpDown285.Location = New System.Drawing.Point(75, 185)
        Me.NumericUpDown285.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown285.Name = "NumericUpDown285"
        Me.NumericUpDown285.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown285.TabIndex = 81
        '
        'NumericUpDown286
        '
        Me.NumericUpDown286.Location = New System.Drawing.Point(123, 185)
        Me.NumericUpDown286.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown286.Name = "NumericUpDown286"
        Me.NumericUpDown286.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown286.TabIndex = 82
        Me.NumericUpDown286.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBox33
        '
        Me.ComboBox33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Items.AddRange(New Object() {"1星", "2星", "3星", "4星", "7亮1", "7亮2", "7亮3", "8亮1", "8亮2", "9亮", "10亮1", "10亮2", "11亮1", "11亮2"})
        Me.ComboBox33.Location = New System.Drawing.Point(79, 211)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox33.TabIndex = 79
        '
        'Label519
        '
        Me.Label519.AutoSize = True
        Me.Label519.Location = New System.Drawing.Point(62, 215)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(17, 12)
        Me.Label519.TabIndex = 78
        Me.Label519.Text = "等级"
        '
        'GroupBox90
        '
        Me.GroupBox90.Controls.Add(Me.Label354)
        Me.GroupBox90.Controls.Add(Me.NumericUpDown182)
        Me.GroupBox90.Controls.Add(Me.NumericUpDown183)
        Me.GroupBox90.Controls.Add(Me.Label355)
        Me.GroupBox90.Controls.Add(Me.Label356)
        Me.GroupBox90.Controls.Add(Me.Button324)
        Me.GroupBox90.Controls.Add(Me.CheckBox162)
        Me.GroupBox90.Controls.Add(Me.Label470)
        Me.GroupBox90.Controls.Add(Me.NumericUpDown267)
        Me.GroupBox90.Controls.Add(Me.NumericUpDown268)
        Me.GroupBox90.Controls.Add(Me.Label471)
        Me.GroupBox90.Controls.Add(Me.Label472)
        Me.GroupBox90.Location = New System.Drawing.Point(423, 55)
        Me.GroupBox90.Name = "GroupBox90"
        Me.GroupBox90.Size = New System.Drawing.Size(403, 53)
        Me.GroupBox90.TabIndex = 55
        Me.GroupBox90.TabStop = False
        Me.GroupBox90.Text = "下属数量"
        '
        'Label354
        '
        Me.Label354.AutoSize = True
        Me.Label354.Location = New System.Drawing.Point(243, 25)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(17, 12)
        Me.Label354.TabIndex = 27
        Me.Label354.Text = "级"
        '
        'NumericUpDown182
        '
        Me.NumericUpDown182.Location = New System.Drawing.Point(214, 21)
        Me.NumericUpDown182.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown182.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown182.Name = "NumericUpDown182"
        Me.NumericUpDown182.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown182.TabIndex = 26
        Me.NumericUpDown182.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown183
        '
        Me.NumericUpDown183.Location = New System.Drawing.Point(174, 21)
        Me.NumericUpDown183.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown183.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown183.Name = "NumericUpDown183"
        Me.NumericUpDown183.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown183.TabIndex = 25
        Me.NumericUpDown183.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.Location = New System.Drawing.Point(203, 25)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(11, 12)
        Me.Label355.TabIndex = 24
        Me.Label355.Text = "-"
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.Location = New System.Drawing.Point(145, 25)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(29, 12)
        Me.Label356.TabIndex = 23
        Me.Label356.Text = "等级"
        '
        'Button324
        '
        Me.Button324.Location = New System.Drawing.Point(332, 20)
        Me.Button324.Name = "Button324"
        Me.Button324.Size = New System.Drawing.Size(65, 23)
        Me.Button324.TabIndex = 20
        Me.Button324.Text = "技能配置"
        Me.Button324.UseVisualStyleBackColor = True
        '
        'CheckBox162
        '
        Me.CheckBox162.AutoSize = True
        Me.CheckBox162.Location = New System.Drawing.Point(260, 23)
        Me.CheckBox162.Name = "CheckBox162"
        Me.CheckBox162.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox162.TabIndex = 22
        Me.CheckBox162.Text = "持续添加"
        Me.CheckBox162.UseVisualStyleBackColor = True
        '
        'Label470
        '
        Me.Label470.AutoSize = True
        Me.Label470.Location = New System.Drawing.Point(104, 25)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(41, 12)
        Me.Label470.TabIndex = 16
        Me.Label470.Text = "随机数"
        '
        'NumericUpDown267
        '
        Me.NumericUpDown267.Location = New System.Drawing.Point(75, 21)
        Me.NumericUpDown267.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown267.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown267.Name = "NumericUpDown267"
        Me.NumericUpDown267.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown267.TabIndex = 15
        Me.NumericUpDown267.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown268
        '
        Me.NumericUpDown268.Location = New System.Drawing.Point(35, 21)
        Me.NumericUpDown268.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown268.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown268.Name = "NumericUpDown268"
        Me.NumericUpDown268.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown268.TabIndex = 14
        Me.NumericUpDown268.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label471
        '
        Me.Label471.AutoSize = True
        Me.Label471.Location = New System.Drawing.Point(64, 25)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(11, 12)
        Me.Label471.TabIndex = 13
        Me.Label471.Text = "-"
        '
        'Label472
        '
        Me.Label472.AutoSize = True
        Me.Label472.Location = New System.Drawing.Point(6, 25)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(29, 12)
        Me.Label472.TabIndex = 12
        Me.Label472.Text = "等级"
        '
        'GroupBox122
        '
        Me.GroupBox122.Controls.Add(Me.CheckBox182)
        Me.GroupBox122.Controls.Add(Me.CheckBox183)
        Me.GroupBox122.Controls.Add(Me.ComboBox46)
        Me.GroupBox122.Controls.Add(Me.Label352)
        Me.GroupBox122.Controls.Add(Me.Label353)
        Me.GroupBox122.Controls.Add(Me.Label357)
        Me.GroupBox122.Controls.Add(Me.NumericUpDown184)
        Me.GroupBox122.Controls.Add(Me.Label358)
        Me.GroupBox122.Controls.Add(Me.Button325)
        Me.GroupBox122.Controls.Add(Me.Label359)
        Me.GroupBox122.Controls.Add(Me.Label360)
        Me.GroupBox122.Controls.Add(Me.Label361)
        Me.GroupBox122.Controls.Add(Me.Label362)
        Me.GroupBox122.Controls.Add(Me.NumericUpDown185)
        Me.GroupBox122.Controls.Add(Me.NumericUpDown186)
        Me.GroupBox122.Controls.Add(Me.Label363)
        Me.GroupBox122.Controls.Add(Me.NumericUpDown187)
        Me.GroupBox122.Controls.Add(Me.NumericUpDown188)
        Me.GroupBox122.Controls.Add(Me.NumericUpDown189)
        Me.GroupBox122.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox122.Name = "GroupBox122"
        Me.GroupBox122.Size = New System.Drawing.Size(821, 44)
        Me.GroupBox122.TabIndex = 54
        Me.GroupBox122.TabStop = False
        Me.GroupBox122.Text = "蛋蛋"
        '
        'CheckBox182
        '
        Me.CheckBox182.AutoSize = True
        Me.CheckBox182.Location = New System.Drawing.Point(667, 16)
        Me.CheckBox182.Name = "CheckBox182"
        Me.CheckBox182.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox182.TabIndex = 70
        Me.CheckBox182.Text = "只产出一条"
        Me.CheckBox182.UseVisualStyleBackColor = True
        '
        'CheckBox183
        '
        Me.CheckBox183.AutoSize = True
        Me.CheckBox183.Location = New System.Drawing.Point(619, 16)
        Me.CheckBox183.Name = "CheckBox183"
        Me.CheckBox183.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox183.TabIndex = 69
        Me.CheckBox183.Text = "怪物"
        Me.CheckBox183.UseVisualStyleBackColor = True
        '
        'ComboBox46
        '
        Me.ComboBox46.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Items.AddRange(New Object() {"1星", "2星", "3星", "4星", "7亮1", "7亮2", "7亮3", "8亮1", "8亮2", "9亮", "10亮1", "10亮2", "11亮1", "11亮2"})
        Me.ComboBox46.Location = New System.Drawing.Point(547, 14)
        Me.ComboBox46.Name = "ComboBox46"
        Me.ComboBox46.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox46.TabIndex = 68
        '
        'Label352
        '
        Me.Label352.AutoSize = True
        Me.Label352.Location = New System.Drawing.Point(530, 18)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(17, 12)
        Me.Label352.TabIndex = 67
        Me.Label352.Text = "等级"
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.Location = New System.Drawing.Point(401, 18)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(17, 12)
        Me.Label353.TabIndex = 66
        Me.Label353.Text = "概率"
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Location = New System.Drawing.Point(513, 18)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(17, 12)
        Me.Label357.TabIndex = 65
        Me.Label357.Text = "数量"
        '
        'NumericUpDown184
        '
        Me.NumericUpDown184.Location = New System.Drawing.Point(484, 14)
        Me.NumericUpDown184.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown184.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown184.Name = "NumericUpDown184"
        Me.NumericUpDown184.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown184.TabIndex = 64
        Me.NumericUpDown184.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.Location = New System.Drawing.Point(247, 18)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(11, 12)
        Me.Label358.TabIndex = 62
        Me.Label358.Text = "~"
        '
        'Button325
        '
        Me.Button325.Location = New System.Drawing.Point(750, 13)
        Me.Button325.Name = "Button325"
        Me.Button325.Size = New System.Drawing.Size(65, 23)
        Me.Button325.TabIndex = 11
        Me.Button325.Text = "技能配置"
        Me.Button325.UseVisualStyleBackColor = True
        '
        'Label359
        '
        Me.Label359.AutoSize = True
        Me.Label359.Location = New System.Drawing.Point(113, 18)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(41, 12)
        Me.Label359.TabIndex = 63
        Me.Label359.Text = "随机数"
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Location = New System.Drawing.Point(7, 18)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(53, 12)
        Me.Label360.TabIndex = 58
        Me.Label360.Text = "下属数量"
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Location = New System.Drawing.Point(267, 18)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(77, 12)
        Me.Label361.TabIndex = 59
        Me.Label361.Text = "下属怪物生命"
        '
        'Label362
        '
        Me.Label362.AutoSize = True
        Me.Label362.Location = New System.Drawing.Point(456, 18)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(17, 12)
        Me.Label362.TabIndex = 60
        Me.Label362.Text = "倍率"
        '
        'NumericUpDown185
        '
        Me.NumericUpDown185.Location = New System.Drawing.Point(418, 14)
        Me.NumericUpDown185.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown185.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown185.Name = "NumericUpDown185"
        Me.NumericUpDown185.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown185.TabIndex = 57
        Me.NumericUpDown185.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown186
        '
        Me.NumericUpDown186.Location = New System.Drawing.Point(344, 14)
        Me.NumericUpDown186.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown186.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown186.Name = "NumericUpDown186"
        Me.NumericUpDown186.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown186.TabIndex = 56
        Me.NumericUpDown186.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Location = New System.Drawing.Point(192, 18)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(17, 12)
        Me.Label363.TabIndex = 55
        Me.Label363.Text = "<="
        '
        'NumericUpDown187
        '
        Me.NumericUpDown187.Location = New System.Drawing.Point(209, 14)
        Me.NumericUpDown187.Name = "NumericUpDown187"
        Me.NumericUpDown187.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown187.TabIndex = 54
        Me.NumericUpDown187.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown188
        '
        Me.NumericUpDown188.Location = New System.Drawing.Point(154, 14)
        Me.NumericUpDown188.Name = "NumericUpDown188"
        Me.NumericUpDown188.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown188.TabIndex = 53
        Me.NumericUpDown188.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown189
        '
        Me.NumericUpDown189.Location = New System.Drawing.Point(60, 14)
    End Sub

End Class
