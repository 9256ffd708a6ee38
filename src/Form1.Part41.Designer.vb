Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart41()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.NumericUpDown189.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.NumericUpDown189.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown189.Name = "NumericUpDown189"
        Me.NumericUpDown189.Size = New System.Drawing.Size(47, 21)
        Me.NumericUpDown189.TabIndex = 52
        Me.NumericUpDown189.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GroupBox89.Controls.Add(Me.TextBox128)
        Me.GroupBox89.Location = New System.Drawing.Point(423, 369)
        Me.GroupBox89.Name = "GroupBox89"
        Me.GroupBox89.Size = New System.Drawing.Size(403, 119)
        Me.GroupBox89.TabIndex = 53
        Me.GroupBox89.TabStop = False
        Me.GroupBox89.Text = "智能调整"
        Me.TextBox128.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox128.Location = New System.Drawing.Point(3, 17)
        Me.TextBox128.Multiline = True
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox128.Size = New System.Drawing.Size(397, 99)
        Me.TextBox128.TabIndex = 0
        Me.GroupBox92.Controls.Add(Me.TabControl14)
        Me.GroupBox92.Location = New System.Drawing.Point(5, 55)
        Me.GroupBox92.Name = "GroupBox92"
        Me.GroupBox92.Size = New System.Drawing.Size(412, 404)
        Me.GroupBox92.TabIndex = 45
        Me.GroupBox92.TabStop = False
        Me.GroupBox92.Text = "各单双码的个数"
        Me.TabControl14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl14.Location = New System.Drawing.Point(3, 17)
        Me.TabControl14.Name = "TabControl14"
        Me.TabControl14.SelectedIndex = 0
        Me.TabControl14.Size = New System.Drawing.Size(406, 384)
        Me.TabControl14.TabIndex = 0
        Me.TabPage20.Controls.Add(Me.Button251)
        Me.TabPage20.Controls.Add(Me.ComboBox67)
        Me.TabPage20.Controls.Add(Me.Button252)
        Me.TabPage20.Controls.Add(Me.Button253)
        Me.TabPage20.Controls.Add(Me.Button254)
        Me.TabPage20.Controls.Add(Me.Button326)
        Me.TabPage20.Controls.Add(Me.Button414)
        Me.TabPage20.Controls.Add(Me.GroupBox95)
        Me.TabPage20.Controls.Add(Me.GroupBox94)
        Me.TabPage20.Controls.Add(Me.GroupBox123)
        Me.TabPage20.Controls.Add(Me.GroupBox93)
        Me.TabPage20.Controls.Add(Me.GroupBox96)
        Me.TabPage20.Location = New System.Drawing.Point(4, 49)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(830, 492)
        Me.TabPage20.TabIndex = 6
        Me.TabPage20.Text = "号码组合器"
        Me.TabPage20.UseVisualStyleBackColor = True
        Me.Button251.Location = New System.Drawing.Point(168, 461)
        Me.Button251.Name = "Button251"
        Me.Button251.Size = New System.Drawing.Size(22, 23)
        Me.Button251.TabIndex = 69
        Me.Button251.Text = "＊"
        Me.Button251.UseVisualStyleBackColor = True
        Me.ComboBox67.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox67.FormattingEnabled = True
        Me.ComboBox67.Items.AddRange(New Object() {"全部号码", "不中的号码", "可能中的号码"})
        Me.ComboBox67.Location = New System.Drawing.Point(248, 462)
        Me.ComboBox67.Name = "ComboBox67"
        Me.ComboBox67.Size = New System.Drawing.Size(78, 20)
        Me.ComboBox67.TabIndex = 68
        Me.Button252.Location = New System.Drawing.Point(326, 461)
        Me.Button252.Name = "Button252"
        Me.Button252.Size = New System.Drawing.Size(86, 23)
        Me.Button252.TabIndex = 67
        Me.Button252.Text = "筛选"
        Me.Button252.UseVisualStyleBackColor = True
        Me.Button253.Location = New System.Drawing.Point(44, 461)
        Me.Button253.Name = "Button253"
        Me.Button253.Size = New System.Drawing.Size(38, 23)
        Me.Button253.TabIndex = 66
        Me.Button253.Text = "小"
        Me.Button253.UseVisualStyleBackColor = True
        Me.Button254.Location = New System.Drawing.Point(6, 461)
        Me.Button254.Name = "Button254"
        Me.Button254.Size = New System.Drawing.Size(38, 23)
        Me.Button254.TabIndex = 65
        Me.Button254.Text = "大"
        Me.Button254.UseVisualStyleBackColor = True
        Me.Button326.Location = New System.Drawing.Point(190, 461)
        Me.Button326.Name = "Button326"
        Me.Button326.Size = New System.Drawing.Size(58, 23)
        Me.Button326.TabIndex = 64
        Me.Button326.Text = "全部+"
        Me.Button326.UseVisualStyleBackColor = True
        Me.Button414.Location = New System.Drawing.Point(82, 461)
        Me.Button414.Name = "Button414"
        Me.Button414.Size = New System.Drawing.Size(86, 23)
        Me.Button414.TabIndex = 63
        Me.Button414.Text = "可能的组合"
        Me.Button414.UseVisualStyleBackColor = True
        Me.GroupBox95.Controls.Add(Me.Label378)
        Me.GroupBox95.Controls.Add(Me.Label379)
        Me.GroupBox95.Controls.Add(Me.NumericUpDown190)
        Me.GroupBox95.Controls.Add(Me.NumericUpDown191)
        Me.GroupBox95.Controls.Add(Me.DataGridView12)
        Me.GroupBox95.Controls.Add(Me.Label499)
        Me.GroupBox95.Controls.Add(Me.Button327)
        Me.GroupBox95.Controls.Add(Me.Button328)
        Me.GroupBox95.Controls.Add(Me.Button368)
        Me.GroupBox95.Controls.Add(Me.Button369)
        Me.GroupBox95.Controls.Add(Me.Button387)
        Me.GroupBox95.Controls.Add(Me.Label520)
        Me.GroupBox95.Controls.Add(Me.NumericUpDown287)
        Me.GroupBox95.Controls.Add(Me.NumericUpDown288)
        Me.GroupBox95.Controls.Add(Me.ComboBox35)
        Me.GroupBox95.Controls.Add(Me.Label521)
        Me.GroupBox95.Location = New System.Drawing.Point(421, 120)
        Me.GroupBox95.Name = "GroupBox95"
        Me.GroupBox95.Size = New System.Drawing.Size(403, 242)
        Me.GroupBox95.TabIndex = 62
        Me.GroupBox95.TabStop = False
        Me.GroupBox95.Text = "不含"
        Me.Label378.AutoSize = True
        Me.Label378.Location = New System.Drawing.Point(160, 189)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(53, 12)
        Me.Label378.TabIndex = 93
        Me.Label378.Text = "到总和："
        Me.Label379.AutoSize = True
        Me.Label379.Location = New System.Drawing.Point(250, 189)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(11, 12)
        Me.Label379.TabIndex = 90
        Me.Label379.Text = "-"
        Me.NumericUpDown190.Location = New System.Drawing.Point(213, 185)
        Me.NumericUpDown190.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown190.Name = "NumericUpDown190"
        Me.NumericUpDown190.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown190.TabIndex = 91
        Me.NumericUpDown191.Location = New System.Drawing.Point(261, 185)
        Me.NumericUpDown191.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown191.Name = "NumericUpDown191"
        Me.NumericUpDown191.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown191.TabIndex = 92
        Me.NumericUpDown191.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DataGridView12.AllowUserToAddRows = False
        Me.DataGridView12.AllowUserToDeleteRows = False
        Me.DataGridView12.AllowUserToResizeColumns = False
        Me.DataGridView12.AllowUserToResizeRows = False
        Me.DataGridView12.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView12.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView12.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn76, Me.DataGridViewCheckBoxColumn33})
        Me.DataGridView12.EnableHeadersVisualStyles = False
        Me.DataGridView12.Location = New System.Drawing.Point(3, 17)
        Me.DataGridView12.Name = "DataGridView12"
        Me.DataGridView12.RowHeadersVisible = False
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView12.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView12.RowTemplate.Height = 18
        Me.DataGridView12.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView12.Size = New System.Drawing.Size(397, 161)
        Me.DataGridView12.TabIndex = 89
        Me.DataGridViewTextBoxColumn63.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn63.HeaderText = "号码"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn63.Width = 35
        Me.DataGridViewTextBoxColumn64.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn64.HeaderText = "组合"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn76.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn76.HeaderText = "超1次数"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn76.Width = 60
        Me.DataGridViewCheckBoxColumn33.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewCheckBoxColumn33.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn33.HeaderText = "√"
        Me.DataGridViewCheckBoxColumn33.Name = "DataGridViewCheckBoxColumn33"
        Me.DataGridViewCheckBoxColumn33.Width = 35
        Me.Label499.AutoSize = True
        Me.Label499.Location = New System.Drawing.Point(22, 189)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(53, 12)
        Me.Label499.TabIndex = 88
        Me.Label499.Text = "等于："
        Me.Button327.Location = New System.Drawing.Point(22, 210)
        Me.Button327.Name = "Button327"
        Me.Button327.Size = New System.Drawing.Size(40, 23)
        Me.Button327.TabIndex = 87
        Me.Button327.Text = "检查"
        Me.Button327.UseVisualStyleBackColor = True
        Me.Button328.Location = New System.Drawing.Point(154, 210)
        Me.Button328.Name = "Button328"
        Me.Button328.Size = New System.Drawing.Size(27, 23)
        Me.Button328.TabIndex = 86
        Me.Button328.Text = "＋"
        Me.Button328.UseVisualStyleBackColor = True
        Me.Button368.Location = New System.Drawing.Point(127, 210)
        Me.Button368.Name = "Button368"
        Me.Button368.Size = New System.Drawing.Size(27, 23)
        Me.Button368.TabIndex = 85
        Me.Button368.Text = "—"
        Me.Button368.UseVisualStyleBackColor = True
        Me.Button369.Location = New System.Drawing.Point(224, 210)
        Me.Button369.Name = "Button369"
        Me.Button369.Size = New System.Drawing.Size(61, 23)
        Me.Button369.TabIndex = 84
        Me.Button369.Text = "包括+"
        Me.Button369.UseVisualStyleBackColor = True
        Me.Button387.Location = New System.Drawing.Point(187, 210)
        Me.Button387.Name = "Button387"
        Me.Button387.Size = New System.Drawing.Size(37, 23)
        Me.Button387.TabIndex = 83
        Me.Button387.Text = "不含"
        Me.Button387.UseVisualStyleBackColor = True
        Me.Label520.AutoSize = True
        Me.Label520.Location = New System.Drawing.Point(112, 189)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(11, 12)
        Me.Label520.TabIndex = 80
        Me.Label520.Text = "-"
        Me.NumericUpDown287.Location = New System.Drawing.Point(75, 185)
        Me.NumericUpDown287.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown287.Name = "NumericUpDown287"
        Me.NumericUpDown287.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown287.TabIndex = 81
        Me.NumericUpDown288.Location = New System.Drawing.Point(123, 185)
        Me.NumericUpDown288.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown288.Name = "NumericUpDown288"
        Me.NumericUpDown288.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown288.TabIndex = 82
        Me.NumericUpDown288.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ComboBox35.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Items.AddRange(New Object() {"(", ")", "&&", "||", "AND", "OR", "!", "!=", "<>", ">=", "NOT", "XOR", "MOD", "DIV"})
        Me.ComboBox35.Location = New System.Drawing.Point(79, 211)
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox35.TabIndex = 79
        Me.Label521.AutoSize = True
        Me.Label521.Location = New System.Drawing.Point(62, 215)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(17, 12)
        Me.Label521.TabIndex = 78
        Me.Label521.Text = "或"
        Me.GroupBox94.Controls.Add(Me.Label368)
        Me.GroupBox94.Controls.Add(Me.NumericUpDown192)
        Me.GroupBox94.Controls.Add(Me.NumericUpDown193)
        Me.GroupBox94.Controls.Add(Me.Label369)
        Me.GroupBox94.Controls.Add(Me.Label370)
        Me.GroupBox94.Controls.Add(Me.Button329)
        Me.GroupBox94.Controls.Add(Me.CheckBox163)
        Me.GroupBox94.Controls.Add(Me.Label473)
        Me.GroupBox94.Controls.Add(Me.NumericUpDown269)
        Me.GroupBox94.Controls.Add(Me.NumericUpDown270)
        Me.GroupBox94.Controls.Add(Me.Label474)
        Me.GroupBox94.Controls.Add(Me.Label475)
        Me.GroupBox94.Location = New System.Drawing.Point(421, 54)
        Me.GroupBox94.Name = "GroupBox94"
        Me.GroupBox94.Size = New System.Drawing.Size(403, 53)
        Me.GroupBox94.TabIndex = 55
        Me.GroupBox94.TabStop = False
        Me.GroupBox94.Text = "第n期到第n期没开"
        Me.Label368.AutoSize = True
        Me.Label368.Location = New System.Drawing.Point(243, 25)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(17, 12)
        Me.Label368.TabIndex = 27
        Me.Label368.Text = "期"
        Me.NumericUpDown192.Location = New System.Drawing.Point(214, 21)
        Me.NumericUpDown192.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown192.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown192.Name = "NumericUpDown192"
        Me.NumericUpDown192.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown192.TabIndex = 26
        Me.NumericUpDown192.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown193.Location = New System.Drawing.Point(174, 21)
        Me.NumericUpDown193.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown193.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown193.Name = "NumericUpDown193"
        Me.NumericUpDown193.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown193.TabIndex = 25
        Me.NumericUpDown193.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label369.AutoSize = True
        Me.Label369.Location = New System.Drawing.Point(203, 25)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(11, 12)
        Me.Label369.TabIndex = 24
        Me.Label369.Text = "-"
        Me.Label370.AutoSize = True
        Me.Label370.Location = New System.Drawing.Point(145, 25)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(29, 12)
        Me.Label370.TabIndex = 23
        Me.Label370.Text = "第第"
        Me.Button329.Location = New System.Drawing.Point(332, 20)
        Me.Button329.Name = "Button329"
        Me.Button329.Size = New System.Drawing.Size(65, 23)
        Me.Button329.TabIndex = 20
        Me.Button329.Text = "一键生成"
        Me.Button329.UseVisualStyleBackColor = True
        Me.CheckBox163.AutoSize = True
        Me.CheckBox163.Location = New System.Drawing.Point(260, 23)
        Me.CheckBox163.Name = "CheckBox163"
        Me.CheckBox163.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox163.TabIndex = 22
        Me.CheckBox163.Text = "排除不出"
        Me.CheckBox163.UseVisualStyleBackColor = True
        Me.Label473.AutoSize = True
        Me.Label473.Location = New System.Drawing.Point(104, 25)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(41, 12)
        Me.Label473.TabIndex = 16
        Me.Label473.Text = "总期数"
        Me.NumericUpDown269.Location = New System.Drawing.Point(75, 21)
        Me.NumericUpDown269.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown269.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown269.Name = "NumericUpDown269"
        Me.NumericUpDown269.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown269.TabIndex = 15
        Me.NumericUpDown269.Value = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown270.Location = New System.Drawing.Point(35, 21)
        Me.NumericUpDown270.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown270.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown270.Name = "NumericUpDown270"
        Me.NumericUpDown270.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown270.TabIndex = 14
        Me.NumericUpDown270.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label474.AutoSize = True
        Me.Label474.Location = New System.Drawing.Point(64, 25)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(11, 12)
        Me.Label474.TabIndex = 13
        Me.Label474.Text = "-"
        Me.Label475.AutoSize = True
        Me.Label475.Location = New System.Drawing.Point(6, 25)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(29, 12)
        Me.Label475.TabIndex = 12
        Me.Label475.Text = "前第"
        Me.GroupBox123.Controls.Add(Me.CheckBox184)
        Me.GroupBox123.Controls.Add(Me.CheckBox185)
        Me.GroupBox123.Controls.Add(Me.ComboBox49)
        Me.GroupBox123.Controls.Add(Me.Label366)
        Me.GroupBox123.Controls.Add(Me.Label367)
        Me.GroupBox123.Controls.Add(Me.Label371)
        Me.GroupBox123.Controls.Add(Me.NumericUpDown194)
        Me.GroupBox123.Controls.Add(Me.Label372)
        Me.GroupBox123.Controls.Add(Me.Button330)
        Me.GroupBox123.Controls.Add(Me.Label373)
        Me.GroupBox123.Controls.Add(Me.Label374)
        Me.GroupBox123.Controls.Add(Me.Label375)
        Me.GroupBox123.Controls.Add(Me.Label376)
        Me.GroupBox123.Controls.Add(Me.NumericUpDown195)
        Me.GroupBox123.Controls.Add(Me.NumericUpDown196)
        Me.GroupBox123.Controls.Add(Me.Label377)
        Me.GroupBox123.Controls.Add(Me.NumericUpDown197)
        Me.GroupBox123.Controls.Add(Me.NumericUpDown198)
        Me.GroupBox123.Controls.Add(Me.NumericUpDown199)
        Me.GroupBox123.Location = New System.Drawing.Point(3, 4)
        Me.GroupBox123.Name = "GroupBox123"
        Me.GroupBox123.Size = New System.Drawing.Size(821, 44)
        Me.GroupBox123.TabIndex = 54
        Me.GroupBox123.TabStop = False
        Me.GroupBox123.Text = "参照统计"
        Me.CheckBox184.AutoSize = True
        Me.CheckBox184.Location = New System.Drawing.Point(667, 16)
        Me.CheckBox184.Name = "CheckBox184"
        Me.CheckBox184.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox184.TabIndex = 70
        Me.CheckBox184.Text = "排除历史"
        Me.CheckBox184.UseVisualStyleBackColor = True
        Me.CheckBox185.AutoSize = True
        Me.CheckBox185.Location = New System.Drawing.Point(619, 16)
        Me.CheckBox185.Name = "CheckBox185"
        Me.CheckBox185.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox185.TabIndex = 69
        Me.CheckBox185.Text = "固定"
        Me.CheckBox185.UseVisualStyleBackColor = True
        Me.ComboBox49.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox49.FormattingEnabled = True
        Me.ComboBox49.Items.AddRange(New Object() {"(", ")", "&&", "||", "AND", "OR", "!", "!=", "<>", ">=", "NOT", "XOR", "MOD", "DIV"})
        Me.ComboBox49.Location = New System.Drawing.Point(547, 14)
        Me.ComboBox49.Name = "ComboBox49"
        Me.ComboBox49.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox49.TabIndex = 68
        Me.Label366.AutoSize = True
        Me.Label366.Location = New System.Drawing.Point(530, 18)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(17, 12)
        Me.Label366.TabIndex = 67
        Me.Label366.Text = "或"
        Me.Label367.AutoSize = True
        Me.Label367.Location = New System.Drawing.Point(401, 18)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(17, 12)
        Me.Label367.TabIndex = 66
        Me.Label367.Text = "期"
        Me.Label371.AutoSize = True
        Me.Label371.Location = New System.Drawing.Point(513, 18)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(17, 12)
        Me.Label371.TabIndex = 65
        Me.Label371.Text = "与"
        Me.NumericUpDown194.Location = New System.Drawing.Point(484, 14)
        Me.NumericUpDown194.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown194.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown194.Name = "NumericUpDown194"
        Me.NumericUpDown194.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown194.TabIndex = 64
        Me.NumericUpDown194.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label372.AutoSize = True
        Me.Label372.Location = New System.Drawing.Point(247, 18)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(11, 12)
        Me.Label372.TabIndex = 62
        Me.Label372.Text = "而"
        Me.Button330.Location = New System.Drawing.Point(750, 13)
        Me.Button330.Name = "Button330"
        Me.Button330.Size = New System.Drawing.Size(65, 23)
        Me.Button330.TabIndex = 11
        Me.Button330.Text = "情健预测"
        Me.Button330.UseVisualStyleBackColor = True
        Me.Label373.AutoSize = True
        Me.Label373.Location = New System.Drawing.Point(113, 18)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(41, 12)
        Me.Label373.TabIndex = 63
        Me.Label373.Text = "水平5"
        Me.Label374.AutoSize = True
        Me.Label374.Location = New System.Drawing.Point(7, 18)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(53, 12)
        Me.Label374.TabIndex = 58
        Me.Label374.Text = "单码命中"
        Me.Label375.AutoSize = True
        Me.Label375.Location = New System.Drawing.Point(267, 18)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(77, 12)
        Me.Label375.TabIndex = 59
        Me.Label375.Text = "必选一码中"
        Me.Label376.AutoSize = True
        Me.Label376.Location = New System.Drawing.Point(456, 18)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(17, 12)
        Me.Label376.TabIndex = 60
        Me.Label376.Text = "码"
        Me.NumericUpDown195.Location = New System.Drawing.Point(418, 14)
        Me.NumericUpDown195.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown195.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown195.Name = "NumericUpDown195"
        Me.NumericUpDown195.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown195.TabIndex = 57
        Me.NumericUpDown195.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown196.Location = New System.Drawing.Point(344, 14)
        Me.NumericUpDown196.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown196.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown196.Name = "NumericUpDown196"
        Me.NumericUpDown196.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown196.TabIndex = 56
        Me.NumericUpDown196.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label377.AutoSize = True
        Me.Label377.Location = New System.Drawing.Point(192, 18)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(17, 12)
        Me.Label377.TabIndex = 55
        Me.Label377.Text = "码"
        Me.NumericUpDown197.Location = New System.Drawing.Point(209, 14)
        Me.NumericUpDown197.Name = "NumericUpDown197"
        Me.NumericUpDown197.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown197.TabIndex = 54
        Me.NumericUpDown197.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown198.Location = New System.Drawing.Point(154, 14)
        Me.NumericUpDown198.Name = "NumericUpDown198"
        Me.NumericUpDown198.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown198.TabIndex = 53
        Me.NumericUpDown198.Value = New Decimal(New Integer() {1, 0, 0, 0})
    End Sub

End Class
