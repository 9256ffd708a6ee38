Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart58()
		Dim DataGridViewCellStyle223 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle224 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle225 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle226 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle227 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Me.NumericUpDown335.Size = New System.Drawing.Size(43, 21)
		Me.NumericUpDown335.TabIndex = 33
		Me.Label609.AutoSize = True
		Me.Label609.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label609.Location = New System.Drawing.Point(261, 32)
		Me.Label609.Name = "Label609"
		Me.Label609.Size = New System.Drawing.Size(17, 12)
		Me.Label609.TabIndex = 29
		Me.Label609.Text = "元"
		Me.TextBox160.BackColor = System.Drawing.Color.LightYellow
		Me.TextBox160.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.TextBox160.Location = New System.Drawing.Point(23, 28)
		Me.TextBox160.Multiline = True
		Me.TextBox160.Name = "TextBox160"
		Me.TextBox160.Size = New System.Drawing.Size(68, 21)
		Me.TextBox160.TabIndex = 4
		Me.Label610.AutoSize = True
		Me.Label610.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label610.Location = New System.Drawing.Point(6, 32)
		Me.Label610.Name = "Label610"
		Me.Label610.Size = New System.Drawing.Size(17, 12)
		Me.Label610.TabIndex = 27
		Me.Label610.Text = "∮"
		Me.Label611.AutoSize = True
		Me.Label611.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label611.Location = New System.Drawing.Point(102, 203)
		Me.Label611.Name = "Label611"
		Me.Label611.Size = New System.Drawing.Size(29, 12)
		Me.Label611.TabIndex = 26
		Me.Label611.Text = "起止"
		Me.Button517.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Button517.Location = New System.Drawing.Point(339, 123)
		Me.Button517.Name = "Button517"
		Me.Button517.Size = New System.Drawing.Size(50, 20)
		Me.Button517.TabIndex = 12
		Me.Button517.Text = "通选"
		Me.Button517.UseVisualStyleBackColor = True
		Me.DataGridView22.AllowUserToAddRows = False
		Me.DataGridView22.AllowUserToDeleteRows = False
		Me.DataGridView22.AllowUserToResizeColumns = False
		Me.DataGridView22.AllowUserToResizeRows = False
		Me.DataGridView22.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
		Me.DataGridView22.BackgroundColor = System.Drawing.Color.White
		DataGridViewCellStyle223.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle223.BackColor = System.Drawing.SystemColors.Control
		DataGridViewCellStyle223.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		DataGridViewCellStyle223.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle223.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle223.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle223.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.DataGridView22.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle223
		Me.DataGridView22.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.DataGridView22.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewCheckBoxColumn45})
		DataGridViewCellStyle224.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
		DataGridViewCellStyle224.BackColor = System.Drawing.SystemColors.Window
		DataGridViewCellStyle224.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		DataGridViewCellStyle224.ForeColor = System.Drawing.SystemColors.ControlText
		DataGridViewCellStyle224.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle224.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle224.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
		Me.DataGridView22.DefaultCellStyle = DataGridViewCellStyle224
		Me.DataGridView22.EnableHeadersVisualStyles = False
		Me.DataGridView22.Location = New System.Drawing.Point(6, 63)
		Me.DataGridView22.Name = "DataGridView22"
		DataGridViewCellStyle225.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
		DataGridViewCellStyle225.BackColor = System.Drawing.SystemColors.Control
		DataGridViewCellStyle225.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		DataGridViewCellStyle225.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle225.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle225.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle225.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.DataGridView22.RowHeadersDefaultCellStyle = DataGridViewCellStyle225
		Me.DataGridView22.RowHeadersVisible = False
		DataGridViewCellStyle226.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle226.SelectionBackColor = System.Drawing.Color.Gold
		DataGridViewCellStyle226.SelectionForeColor = System.Drawing.Color.Blue
		Me.DataGridView22.RowsDefaultCellStyle = DataGridViewCellStyle226
		Me.DataGridView22.RowTemplate.Height = 18
		Me.DataGridView22.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Me.DataGridView22.Size = New System.Drawing.Size(329, 125)
		Me.DataGridView22.TabIndex = 11
		Me.DataGridViewTextBoxColumn104.FillWeight = 140.3509!
		Me.DataGridViewTextBoxColumn104.HeaderText = "名称"
		Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
		Me.DataGridViewTextBoxColumn104.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.DataGridViewTextBoxColumn105.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
		Me.DataGridViewTextBoxColumn105.FillWeight = 82.46239!
		Me.DataGridViewTextBoxColumn105.HeaderText = "金额"
		Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
		Me.DataGridViewTextBoxColumn105.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.DataGridViewTextBoxColumn105.Width = 59
		Me.DataGridViewCheckBoxColumn45.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
		Me.DataGridViewCheckBoxColumn45.FillWeight = 84.28545!
		Me.DataGridViewCheckBoxColumn45.HeaderText = "起止"
		Me.DataGridViewCheckBoxColumn45.Name = "DataGridViewCheckBoxColumn45"
		Me.DataGridViewCheckBoxColumn45.Width = 35
		Me.Button518.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Button518.Location = New System.Drawing.Point(339, 103)
		Me.Button518.Name = "Button518"
		Me.Button518.Size = New System.Drawing.Size(50, 20)
		Me.Button518.TabIndex = 3
		Me.Button518.Text = "小猫"
		Me.Button518.UseVisualStyleBackColor = True
		Me.Button519.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Button519.Location = New System.Drawing.Point(339, 83)
		Me.Button519.Name = "Button519"
		Me.Button519.Size = New System.Drawing.Size(50, 20)
		Me.Button519.TabIndex = 2
		Me.Button519.Text = "群豹"
		Me.Button519.UseVisualStyleBackColor = True
		Me.Button520.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Button520.Location = New System.Drawing.Point(339, 63)
		Me.Button520.Name = "Button520"
		Me.Button520.Size = New System.Drawing.Size(50, 20)
		Me.Button520.TabIndex = 1
		Me.Button520.Text = "龙虎"
		Me.Button520.UseVisualStyleBackColor = True
		Me.GroupBox147.Controls.Add(Me.CheckBox204)
		Me.GroupBox147.Controls.Add(Me.ComboBox86)
		Me.GroupBox147.Controls.Add(Me.ComboBox87)
		Me.GroupBox147.Controls.Add(Me.Button499)
		Me.GroupBox147.Controls.Add(Me.RadioButton156)
		Me.GroupBox147.Controls.Add(Me.RadioButton157)
		Me.GroupBox147.Controls.Add(Me.Label592)
		Me.GroupBox147.Controls.Add(Me.Label593)
		Me.GroupBox147.Location = New System.Drawing.Point(16, 6)
		Me.GroupBox147.Name = "GroupBox147"
		Me.GroupBox147.Size = New System.Drawing.Size(747, 50)
		Me.GroupBox147.TabIndex = 56
		Me.GroupBox147.TabStop = False
		Me.GroupBox147.Text = "复式彩种"
		Me.CheckBox204.AutoSize = True
		Me.CheckBox204.Location = New System.Drawing.Point(238, 21)
		Me.CheckBox204.Name = "CheckBox204"
		Me.CheckBox204.Size = New System.Drawing.Size(72, 16)
		Me.CheckBox204.TabIndex = 31
		Me.CheckBox204.Text = "-5、0值"
		Me.CheckBox204.UseVisualStyleBackColor = True
		Me.ComboBox86.FormattingEnabled = True
		Me.ComboBox86.Items.AddRange(New Object() {"百", "十", "个", "拾", "佰", "仟", "万", "十万", "百万", "千万", "亿", "梭哈", "狗", "鸡", "鱼", "熊", "兔", "猴", "蛇", "马", "羊", "龙", "虫", "马", "猪", "鼠", "牛", "兔", "虎", "蛇", "鬼", "羊", "猴", "鸡", "狗", "猪", "子", "丑", "寅", "卯", "辰", "巳", "午", "未", "申", "酉", "戌", "亥", "麻", "黑", "大", "小", "单", "双", "红", "绿", "蓝", "兰", "黄", "都", "王", "李", "张", "德", "武", "仁", "义", "智", "信", "极", "大", "高", "大杀", "大中", "大小", "中杀", "中小", "小杀", "普龙", "普虎", "双", "单", "小", "大", "红", "绿", "蓝", "0龙", "0虎", "-5龙", "-5虎", "5龙", "5虎", "4龙", "4虎", "3龙", "3虎", "2龙", "2虎", "1龙", "1虎"})
		Me.ComboBox86.Location = New System.Drawing.Point(149, 19)
		Me.ComboBox86.Name = "ComboBox86"
		Me.ComboBox86.Size = New System.Drawing.Size(48, 20)
		Me.ComboBox86.TabIndex = 30
		Me.ComboBox87.FormattingEnabled = True
		Me.ComboBox87.Items.AddRange(New Object() {"百", "十", "个", "拾", "佰", "仟", "万", "十万", "百万", "千万", "亿", "梭哈", "狗", "鸡", "鱼", "熊", "兔", "猴", "蛇", "马", "羊", "龙", "虫", "马", "猪", "鼠", "牛", "兔", "虎", "蛇", "鬼", "羊", "猴", "鸡", "狗", "猪", "子", "丑", "寅", "卯", "辰", "巳", "午", "未", "申", "酉", "戌", "亥", "麻", "黑", "大", "小", "单", "双", "红", "绿", "蓝", "兰", "黄", "都", "王", "李", "张", "德", "武", "仁", "义", "智", "信", "极", "大", "高", "大杀", "大中", "大小", "中杀", "中小", "小杀", "普龙", "普虎", "双", "单", "小", "大", "红", "绿", "蓝", "0龙", "0虎", "-5龙", "-5虎", "5龙", "5虎", "4龙", "4虎", "3龙", "3虎", "2龙", "2虎", "1龙", "1虎"})
		Me.ComboBox87.Location = New System.Drawing.Point(90, 19)
		Me.ComboBox87.Name = "ComboBox87"
		Me.ComboBox87.Size = New System.Drawing.Size(48, 20)
		Me.ComboBox87.TabIndex = 29
		Me.Button499.Location = New System.Drawing.Point(577, 13)
		Me.Button499.Name = "Button499"
		Me.Button499.Size = New System.Drawing.Size(86, 33)
		Me.Button499.TabIndex = 27
		Me.Button499.Text = "现三码"
		Me.Button499.UseVisualStyleBackColor = True
		Me.RadioButton156.AutoSize = True
		Me.RadioButton156.Location = New System.Drawing.Point(419, 21)
		Me.RadioButton156.Name = "RadioButton156"
		Me.RadioButton156.Size = New System.Drawing.Size(143, 16)
		Me.RadioButton156.TabIndex = 26
		Me.RadioButton156.Text = "两个固定，一个胆码"
		Me.RadioButton156.UseVisualStyleBackColor = True
		Me.RadioButton157.AutoSize = True
		Me.RadioButton157.Checked = True
		Me.RadioButton157.Location = New System.Drawing.Point(312, 21)
		Me.RadioButton157.Name = "RadioButton157"
		Me.RadioButton157.Size = New System.Drawing.Size(107, 16)
		Me.RadioButton157.TabIndex = 25
		Me.RadioButton157.TabStop = True
		Me.RadioButton157.Text = "三个都是胆码"
		Me.RadioButton157.UseVisualStyleBackColor = True
		Me.Label592.AutoSize = True
		Me.Label592.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label592.Location = New System.Drawing.Point(138, 23)
		Me.Label592.Name = "Label592"
		Me.Label592.Size = New System.Drawing.Size(11, 12)
		Me.Label592.TabIndex = 24
		Me.Label592.Text = "~"
		Me.Label593.AutoSize = True
		Me.Label593.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label593.Location = New System.Drawing.Point(13, 23)
		Me.Label593.Name = "Label593"
		Me.Label593.Size = New System.Drawing.Size(77, 12)
		Me.Label593.TabIndex = 21
		Me.Label593.Text = "固定胆号第"
		Me.GroupBox148.Controls.Add(Me.Button500)
		Me.GroupBox148.Controls.Add(Me.Button501)
		Me.GroupBox148.Controls.Add(Me.Button502)
		Me.GroupBox148.Controls.Add(Me.CheckBox205)
		Me.GroupBox148.Controls.Add(Me.CheckBox206)
		Me.GroupBox148.Controls.Add(Me.Label594)
		Me.GroupBox148.Controls.Add(Me.NumericUpDown330)
		Me.GroupBox148.Controls.Add(Me.NumericUpDown331)
		Me.GroupBox148.Controls.Add(Me.Label595)
		Me.GroupBox148.Controls.Add(Me.ComboBox88)
		Me.GroupBox148.Controls.Add(Me.TextBox152)
		Me.GroupBox148.Controls.Add(Me.Label596)
		Me.GroupBox148.Controls.Add(Me.TextBox153)
		Me.GroupBox148.Controls.Add(Me.Label597)
		Me.GroupBox148.Controls.Add(Me.Label598)
		Me.GroupBox148.Controls.Add(Me.TextBox154)
		Me.GroupBox148.Controls.Add(Me.Label599)
		Me.GroupBox148.Controls.Add(Me.Button503)
		Me.GroupBox148.Controls.Add(Me.DataGridView20)
		Me.GroupBox148.Controls.Add(Me.Button504)
		Me.GroupBox148.Controls.Add(Me.Button505)
		Me.GroupBox148.Controls.Add(Me.Button506)
		Me.GroupBox148.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.GroupBox148.Location = New System.Drawing.Point(16, 301)
		Me.GroupBox148.Name = "GroupBox148"
		Me.GroupBox148.Size = New System.Drawing.Size(412, 225)
		Me.GroupBox148.TabIndex = 55
		Me.GroupBox148.TabStop = False
		Me.GroupBox148.Text = "任选彩种"
		Me.Button500.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Button500.Location = New System.Drawing.Point(338, 143)
		Me.Button500.Name = "Button500"
		Me.Button500.Size = New System.Drawing.Size(64, 20)
		Me.Button500.TabIndex = 95
		Me.Button500.Text = "重 置"
		Me.Button500.UseVisualStyleBackColor = True
		Me.Button501.Location = New System.Drawing.Point(291, 192)
		Me.Button501.Name = "Button501"
		Me.Button501.Size = New System.Drawing.Size(41, 25)
		Me.Button501.TabIndex = 94
		Me.Button501.Text = "标出"
		Me.Button501.UseVisualStyleBackColor = True
		Me.Button502.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Button502.Location = New System.Drawing.Point(338, 192)
		Me.Button502.Name = "Button502"
		Me.Button502.Size = New System.Drawing.Size(65, 25)
		Me.Button502.TabIndex = 93
		Me.Button502.Text = "确认添加"
		Me.Button502.UseVisualStyleBackColor = True
		Me.CheckBox205.AutoSize = True
		Me.CheckBox205.Location = New System.Drawing.Point(6, 194)
		Me.CheckBox205.Name = "CheckBox205"
		Me.CheckBox205.Size = New System.Drawing.Size(48, 16)
		Me.CheckBox205.TabIndex = 60
		Me.CheckBox205.Text = "不含"
		Me.CheckBox205.UseVisualStyleBackColor = True
		Me.CheckBox206.AutoSize = True
		Me.CheckBox206.Location = New System.Drawing.Point(54, 194)
		Me.CheckBox206.Name = "CheckBox206"
		Me.CheckBox206.Size = New System.Drawing.Size(48, 16)
		Me.CheckBox206.TabIndex = 59
		Me.CheckBox206.Text = "起止"
		Me.CheckBox206.UseVisualStyleBackColor = True
		Me.Label594.AutoSize = True
		Me.Label594.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label594.Location = New System.Drawing.Point(180, 196)
		Me.Label594.Name = "Label594"
		Me.Label594.Size = New System.Drawing.Size(11, 12)
		Me.Label594.TabIndex = 58
		Me.Label594.Text = "~"
		Me.NumericUpDown330.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.NumericUpDown330.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NumericUpDown330.Location = New System.Drawing.Point(191, 192)
		Me.NumericUpDown330.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
		Me.NumericUpDown330.Name = "NumericUpDown330"
		Me.NumericUpDown330.Size = New System.Drawing.Size(43, 21)
		Me.NumericUpDown330.TabIndex = 57
		Me.NumericUpDown331.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.NumericUpDown331.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NumericUpDown331.Location = New System.Drawing.Point(137, 192)
		Me.NumericUpDown331.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
		Me.NumericUpDown331.Name = "NumericUpDown331"
		Me.NumericUpDown331.Size = New System.Drawing.Size(43, 21)
		Me.NumericUpDown331.TabIndex = 56
		Me.Label595.AutoSize = True
		Me.Label595.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label595.Location = New System.Drawing.Point(108, 196)
		Me.Label595.Name = "Label595"
		Me.Label595.Size = New System.Drawing.Size(29, 12)
		Me.Label595.TabIndex = 55
		Me.Label595.Text = "起止"
		Me.ComboBox88.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox88.FormattingEnabled = True
		Me.ComboBox88.Items.AddRange(New Object() {"百", "十", "个", "拾", "佰", "仟", "大", "狗", "鸡", "马", "龙", "虎", "狗", "鸡"})
		Me.ComboBox88.Location = New System.Drawing.Point(281, 28)
		Me.ComboBox88.Name = "ComboBox88"
		Me.ComboBox88.Size = New System.Drawing.Size(48, 20)
		Me.ComboBox88.TabIndex = 40
		Me.TextBox152.BackColor = System.Drawing.Color.LightYellow
		Me.TextBox152.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.TextBox152.Location = New System.Drawing.Point(196, 28)
		Me.TextBox152.Multiline = True
		Me.TextBox152.Name = "TextBox152"
		Me.TextBox152.Size = New System.Drawing.Size(68, 21)
		Me.TextBox152.TabIndex = 39
		Me.Label596.AutoSize = True
		Me.Label596.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label596.Location = New System.Drawing.Point(179, 32)
		Me.Label596.Name = "Label596"
		Me.Label596.Size = New System.Drawing.Size(17, 12)
		Me.Label596.TabIndex = 38
		Me.Label596.Text = "从"
		Me.TextBox153.BackColor = System.Drawing.Color.LightYellow
		Me.TextBox153.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.TextBox153.Location = New System.Drawing.Point(111, 28)
		Me.TextBox153.Multiline = True
		Me.TextBox153.Name = "TextBox153"
		Me.TextBox153.Size = New System.Drawing.Size(68, 21)
		Me.TextBox153.TabIndex = 37
		Me.Label597.AutoSize = True
		Me.Label597.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label597.Location = New System.Drawing.Point(94, 32)
		Me.Label597.Name = "Label597"
		Me.Label597.Size = New System.Drawing.Size(17, 12)
		Me.Label597.TabIndex = 36
		Me.Label597.Text = "到"
		Me.Label598.AutoSize = True
		Me.Label598.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label598.Location = New System.Drawing.Point(264, 32)
		Me.Label598.Name = "Label598"
		Me.Label598.Size = New System.Drawing.Size(17, 12)
		Me.Label598.TabIndex = 29
		Me.Label598.Text = "元"
		Me.TextBox154.BackColor = System.Drawing.Color.LightYellow
		Me.TextBox154.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.TextBox154.Location = New System.Drawing.Point(26, 28)
		Me.TextBox154.Multiline = True
		Me.TextBox154.Name = "TextBox154"
		Me.TextBox154.Size = New System.Drawing.Size(68, 21)
		Me.TextBox154.TabIndex = 28
		Me.Label599.AutoSize = True
		Me.Label599.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Label599.Location = New System.Drawing.Point(9, 32)
		Me.Label599.Name = "Label599"
		Me.Label599.Size = New System.Drawing.Size(17, 12)
		Me.Label599.TabIndex = 27
		Me.Label599.Text = "∮"
		Me.Button503.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.Button503.Location = New System.Drawing.Point(338, 123)
		Me.Button503.Name = "Button503"
		Me.Button503.Size = New System.Drawing.Size(50, 20)
		Me.Button503.TabIndex = 12
		Me.Button503.Text = "通选"
		Me.Button503.UseVisualStyleBackColor = True
		Me.DataGridView20.AllowUserToAddRows = False
		Me.DataGridView20.AllowUserToDeleteRows = False
		Me.DataGridView20.AllowUserToResizeColumns = False
		Me.DataGridView20.AllowUserToResizeRows = False
		Me.DataGridView20.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
		Me.DataGridView20.BackgroundColor = System.Drawing.Color.White
		DataGridViewCellStyle227.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle227.BackColor = System.Drawing.SystemColors.Control
		DataGridViewCellStyle227.Font = New System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		DataGridViewCellStyle227.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle227.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle227.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle227.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.DataGridView20.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle227
		Me.DataGridView20.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.DataGridView20.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewCheckBoxColumn43})
	End Sub

End Class
