Partial Class Form1

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart30()
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TabControl1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 49)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(844, 551)
        Me.TabPage1.TabIndex = 8
        Me.TabPage1.Text = "规则公式"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage30)
        Me.TabControl1.Controls.Add(Me.TabPage19)
        Me.TabControl1.Controls.Add(Me.TabPage28)
        Me.TabControl1.Controls.Add(Me.TabPage29)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Controls.Add(Me.TabPage17)
        Me.TabControl1.Controls.Add(Me.TabPage18)
        Me.TabControl1.Controls.Add(Me.TabPage24)
        Me.TabControl1.Controls.Add(Me.TabPage16)
        Me.TabControl1.Controls.Add(Me.TabPage25)
        Me.TabControl1.Controls.Add(Me.TabPage26)
        Me.TabControl1.Controls.Add(Me.TabPage31)
        Me.TabControl1.Controls.Add(Me.TabPage20)
        Me.TabControl1.Controls.Add(Me.TabPage21)
        Me.TabControl1.Controls.Add(Me.TabPage22)
        Me.TabControl1.Controls.Add(Me.TabPage23)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Controls.Add(Me.TabPage27)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(838, 545)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage30
        '
        Me.TabPage30.Controls.Add(Me.Button584)
        Me.TabPage30.Controls.Add(Me.Button443)
        Me.TabPage30.Controls.Add(Me.Button442)
        Me.TabPage30.Controls.Add(Me.Button210)
        Me.TabPage30.Controls.Add(Me.Button209)
        Me.TabPage30.Controls.Add(Me.Button207)
        Me.TabPage30.Controls.Add(Me.Button208)
        Me.TabPage30.Controls.Add(Me.GroupBox60)
        Me.TabPage30.Controls.Add(Me.CheckBox165)
        Me.TabPage30.Controls.Add(Me.GroupBox9)
        Me.TabPage30.Controls.Add(Me.RadioButton150)
        Me.TabPage30.Controls.Add(Me.RadioButton149)
        Me.TabPage30.Controls.Add(Me.Button202)
        Me.TabPage30.Controls.Add(Me.GroupBox10)
        Me.TabPage30.Controls.Add(Me.Button201)
        Me.TabPage30.Controls.Add(Me.Button196)
        Me.TabPage30.Location = New System.Drawing.Point(4, 49)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Size = New System.Drawing.Size(830, 492)
        Me.TabPage30.TabIndex = 0
        Me.TabPage30.Text = "开奖历史"
        Me.TabPage30.UseVisualStyleBackColor = True
        '
        'Button584
        '
        Me.Button584.Location = New System.Drawing.Point(153, 310)
        Me.Button584.Name = "Button584"
        Me.Button584.Size = New System.Drawing.Size(74, 23)
        Me.Button584.TabIndex = 13
        Me.Button584.Text = "清空开奖"
        Me.Button584.UseVisualStyleBackColor = True
        '
        'Button443
        '
        Me.Button443.Location = New System.Drawing.Point(733, 462)
        Me.Button443.Name = "Button443"
        Me.Button443.Size = New System.Drawing.Size(86, 23)
        Me.Button443.TabIndex = 12
        Me.Button443.Text = "复制下期预测"
        Me.Button443.UseVisualStyleBackColor = True
        '
        'Button442
        '
        Me.Button442.Location = New System.Drawing.Point(316, 462)
        Me.Button442.Name = "Button442"
        Me.Button442.Size = New System.Drawing.Size(86, 23)
        Me.Button442.TabIndex = 11
        Me.Button442.Text = "提取规则公式"
        Me.Button442.UseVisualStyleBackColor = True
        '
        'Button210
        '
        Me.Button210.Location = New System.Drawing.Point(653, 462)
        Me.Button210.Name = "Button210"
        Me.Button210.Size = New System.Drawing.Size(74, 23)
        Me.Button210.TabIndex = 10
        Me.Button210.Text = "清空全部"
        Me.Button210.UseVisualStyleBackColor = True
        '
        'Button209
        '
        Me.Button209.Location = New System.Drawing.Point(408, 462)
        Me.Button209.Name = "Button209"
        Me.Button209.Size = New System.Drawing.Size(86, 23)
        Me.Button209.TabIndex = 9
        Me.Button209.Text = "回测全部公式"
        Me.Button209.UseVisualStyleBackColor = True
        '
        'Button207
        '
        Me.Button207.Location = New System.Drawing.Point(573, 462)
        Me.Button207.Name = "Button207"
        Me.Button207.Size = New System.Drawing.Size(74, 23)
        Me.Button207.TabIndex = 8
        Me.Button207.Text = "清空本页"
        Me.Button207.UseVisualStyleBackColor = True
        '
        'Button208
        '
        Me.Button208.Location = New System.Drawing.Point(500, 462)
        Me.Button208.Name = "Button208"
        Me.Button208.Size = New System.Drawing.Size(67, 23)
        Me.Button208.TabIndex = 7
        Me.Button208.Text = "删除选中"
        Me.Button208.UseVisualStyleBackColor = True
        '
        'GroupBox60
        '
        Me.GroupBox60.Controls.Add(Me.TabControl4)
        Me.GroupBox60.Location = New System.Drawing.Point(311, 5)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Size = New System.Drawing.Size(514, 451)
        Me.GroupBox60.TabIndex = 6
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = "公式回测（每页对应一个规则页）"
        '
        'TabControl4
        '
        Me.TabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl4.Location = New System.Drawing.Point(3, 17)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(508, 431)
        Me.TabControl4.TabIndex = 0
        '
        'CheckBox165
        '
        Me.CheckBox165.AutoSize = True
        Me.CheckBox165.Location = New System.Drawing.Point(211, 467)
        Me.CheckBox165.Name = "CheckBox165"
        Me.CheckBox165.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox165.TabIndex = 5
        Me.CheckBox165.Text = "自动更新"
        Me.CheckBox165.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label676)
        Me.GroupBox9.Controls.Add(Me.RadioButton174)
        Me.GroupBox9.Controls.Add(Me.Label672)
        Me.GroupBox9.Controls.Add(Me.TextBox175)
        Me.GroupBox9.Controls.Add(Me.Label671)
        Me.GroupBox9.Controls.Add(Me.RadioButton173)
        Me.GroupBox9.Location = New System.Drawing.Point(5, 339)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(300, 117)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "开奖输入"
        '
        'Label676
        '
        Me.Label676.AutoSize = True
        Me.Label676.Location = New System.Drawing.Point(6, 22)
        Me.Label676.Name = "Label676"
        Me.Label676.Size = New System.Drawing.Size(53, 12)
        Me.Label676.TabIndex = 0
        Me.Label676.Text = "输入方式"
        '
        'RadioButton174
        '
        Me.RadioButton174.AutoSize = True
        Me.RadioButton174.Location = New System.Drawing.Point(184, 20)
        Me.RadioButton174.Name = "RadioButton174"
        Me.RadioButton174.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton174.TabIndex = 2
        Me.RadioButton174.Text = "只输号码(期号自动)"
        Me.RadioButton174.UseVisualStyleBackColor = True
        '
        'Label672
        '
        Me.Label672.AutoSize = True
        Me.Label672.Location = New System.Drawing.Point(6, 50)
        Me.Label672.Name = "Label672"
        Me.Label672.Size = New System.Drawing.Size(53, 12)
        Me.Label672.TabIndex = 3
        Me.Label672.Text = "开奖文件"
        '
        'TextBox175
        '
        Me.TextBox175.AllowDrop = True
        Me.TextBox175.Location = New System.Drawing.Point(66, 46)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.ReadOnly = True
        Me.TextBox175.Size = New System.Drawing.Size(225, 21)
        Me.TextBox175.TabIndex = 4
        '
        'Label671
        '
        Me.Label671.Location = New System.Drawing.Point(6, 74)
        Me.Label671.Name = "Label671"
        Me.Label671.Size = New System.Drawing.Size(285, 36)
        Me.Label671.TabIndex = 5
        Me.Label671.Text = "把Txt开奖文件（每行：期号,号码）拖到上框即载入；整行输入时添加开奖填：期号,号码"
        '
        'RadioButton173
        '
        Me.RadioButton173.AutoSize = True
        Me.RadioButton173.Checked = True
        Me.RadioButton173.Location = New System.Drawing.Point(66, 20)
        Me.RadioButton173.Name = "RadioButton173"
        Me.RadioButton173.Size = New System.Drawing.Size(113, 16)
        Me.RadioButton173.TabIndex = 1
        Me.RadioButton173.TabStop = True
        Me.RadioButton173.Text = "整行输入(期号,号码)"
        Me.RadioButton173.UseVisualStyleBackColor = True
        '
        'RadioButton150
        '
        Me.RadioButton150.AutoSize = True
        Me.RadioButton150.Location = New System.Drawing.Point(84, 467)
        Me.RadioButton150.Name = "RadioButton150"
        Me.RadioButton150.Size = New System.Drawing.Size(119, 16)
        Me.RadioButton150.TabIndex = 3
        Me.RadioButton150.Text = "每5分钟保存"
        Me.RadioButton150.UseVisualStyleBackColor = True
        '
        'RadioButton149
        '
        Me.RadioButton149.AutoSize = True
        Me.RadioButton149.Checked = True
        Me.RadioButton149.Location = New System.Drawing.Point(8, 467)
        Me.RadioButton149.Name = "RadioButton149"
        Me.RadioButton149.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton149.TabIndex = 2
        Me.RadioButton149.TabStop = True
        Me.RadioButton149.Text = "手动保存"
        Me.RadioButton149.UseVisualStyleBackColor = True
        '
        'Button202
        '
        Me.Button202.Location = New System.Drawing.Point(79, 310)
        Me.Button202.Name = "Button202"
        Me.Button202.Size = New System.Drawing.Size(74, 23)
        Me.Button202.TabIndex = 1
        Me.Button202.Text = "删除末期"
        Me.Button202.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.dgv奖号)
        Me.GroupBox10.Controls.Add(Me.Label550)
        Me.GroupBox10.Controls.Add(Me.ComboBox26)
        Me.GroupBox10.Controls.Add(Me.RadioButton138)
        Me.GroupBox10.Controls.Add(Me.RadioButton137)
        Me.GroupBox10.Controls.Add(Me.RadioButton139)
        Me.GroupBox10.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(300, 300)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "开奖号码"
        '
        'dgv奖号
        '
        Me.dgv奖号.AllowUserToAddRows = False
        Me.dgv奖号.AllowUserToResizeRows = False
        Me.dgv奖号.BackgroundColor = System.Drawing.Color.White
        Me.dgv奖号.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv奖号.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn30, Me.Column9})
        Me.dgv奖号.Location = New System.Drawing.Point(3, 17)
        Me.dgv奖号.Name = "dgv奖号"
        Me.dgv奖号.RowHeadersVisible = False
        Me.dgv奖号.RowTemplate.Height = 18
        Me.dgv奖号.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv奖号.Size = New System.Drawing.Size(294, 250)
        Me.dgv奖号.TabIndex = 0
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "期号"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column9
        '
        Me.Column9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column9.HeaderText = "开奖号码"
        Me.Column9.Name = "Column9"
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Label550
        '
        Me.Label550.AutoSize = True
        Me.Label550.Location = New System.Drawing.Point(4, 276)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(53, 12)
        Me.Label550.TabIndex = 1
        Me.Label550.Text = "五位取三"
        '
        'ComboBox26
        '
        Me.ComboBox26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {"前三", "中三", "后三"})
        Me.ComboBox26.Location = New System.Drawing.Point(219, 272)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(75, 20)
        Me.ComboBox26.TabIndex = 5
        '
        'RadioButton138
        '
        Me.RadioButton138.AutoSize = True
        Me.RadioButton138.Location = New System.Drawing.Point(113, 274)
        Me.RadioButton138.Name = "RadioButton138"
        Me.RadioButton138.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton138.TabIndex = 3
        Me.RadioButton138.Text = "中三"
        Me.RadioButton138.UseVisualStyleBackColor = True
        '
        'RadioButton137
        '
        Me.RadioButton137.AutoSize = True
        Me.RadioButton137.Checked = True
        Me.RadioButton137.Location = New System.Drawing.Point(63, 274)
        Me.RadioButton137.Name = "RadioButton137"
        Me.RadioButton137.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton137.TabIndex = 2
        Me.RadioButton137.TabStop = True
        Me.RadioButton137.Text = "前三"
        Me.RadioButton137.UseVisualStyleBackColor = True
        '
        'RadioButton139
        '
        Me.RadioButton139.AutoSize = True
        Me.RadioButton139.Location = New System.Drawing.Point(163, 274)
        Me.RadioButton139.Name = "RadioButton139"
        Me.RadioButton139.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton139.TabIndex = 4
        Me.RadioButton139.Text = "后三"
        Me.RadioButton139.UseVisualStyleBackColor = True
        '
        'Button201
        '
        Me.Button201.Location = New System.Drawing.Point(5, 310)
        Me.Button201.Name = "Button201"
        Me.Button201.Size = New System.Drawing.Size(74, 23)
        Me.Button201.TabIndex = 14
        Me.Button201.Text = "添加开奖"
        Me.Button201.UseVisualStyleBackColor = True
        '
        'Button196
        '
        Me.Button196.Location = New System.Drawing.Point(227, 310)
        Me.Button196.Name = "Button196"
        Me.Button196.Size = New System.Drawing.Size(78, 23)
        Me.Button196.TabIndex = 15
        Me.Button196.Text = "保存数据"
        Me.Button196.UseVisualStyleBackColor = True
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.Button403)
        Me.TabPage19.Controls.Add(Me.ComboBox56)
        Me.TabPage19.Controls.Add(Me.Button278)
        Me.TabPage19.Controls.Add(Me.Button274)
        Me.TabPage19.Controls.Add(Me.Button276)
        Me.TabPage19.Controls.Add(Me.GroupBox113)
        Me.TabPage19.Controls.Add(Me.Button275)
        Me.TabPage19.Controls.Add(Me.Button206)
        Me.TabPage19.Controls.Add(Me.GroupBox59)
        Me.TabPage19.Controls.Add(Me.GroupBox58)
        Me.TabPage19.Controls.Add(Me.GroupBox57)
        Me.TabPage19.Controls.Add(Me.GroupBox25)
        Me.TabPage19.Location = New System.Drawing.Point(4, 49)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(830, 492)
        Me.TabPage19.TabIndex = 1
        Me.TabPage19.Text = "中大底"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'Button403
        '
        Me.Button403.Location = New System.Drawing.Point(81, 462)
        Me.Button403.Name = "Button403"
        Me.Button403.Size = New System.Drawing.Size(86, 23)
        Me.Button403.TabIndex = 42
        Me.Button403.Text = "公式历史"
        Me.Button403.UseVisualStyleBackColor = True
        '
        'ComboBox56
        '
        Me.ComboBox56.FormattingEnabled = True
        Me.ComboBox56.Items.AddRange(New Object() {"总数", "命中", "方案"})
        Me.ComboBox56.Location = New System.Drawing.Point(283, 463)
        Me.ComboBox56.Name = "ComboBox56"
        Me.ComboBox56.Size = New System.Drawing.Size(56, 20)
        Me.ComboBox56.TabIndex = 41
        Me.ComboBox56.Text = "总数"
        '
        'Button278
        '
        Me.Button278.Location = New System.Drawing.Point(339, 462)
        Me.Button278.Name = "Button278"
        Me.Button278.Size = New System.Drawing.Size(78, 23)
        Me.Button278.TabIndex = 40
        Me.Button278.Text = "加入规则表"
        Me.Button278.UseVisualStyleBackColor = True
        '
        'Button274
        '
        Me.Button274.Location = New System.Drawing.Point(43, 462)
        Me.Button274.Name = "Button274"
        Me.Button274.Size = New System.Drawing.Size(38, 23)
        Me.Button274.TabIndex = 39
        Me.Button274.Text = "反选"
        Me.Button274.UseVisualStyleBackColor = True
        '
        'Button276
        '
        Me.Button276.Location = New System.Drawing.Point(5, 462)
        Me.Button276.Name = "Button276"
        Me.Button276.Size = New System.Drawing.Size(38, 23)
        Me.Button276.TabIndex = 38
        Me.Button276.Text = "全选"
        Me.Button276.UseVisualStyleBackColor = True
        '
        'GroupBox113
        '
        Me.GroupBox113.Controls.Add(Me.TextBox132)
        Me.GroupBox113.Location = New System.Drawing.Point(423, 369)
        Me.GroupBox113.Name = "GroupBox113"
        Me.GroupBox113.Size = New System.Drawing.Size(403, 119)
        Me.GroupBox113.TabIndex = 33
        Me.GroupBox113.TabStop = False
        Me.GroupBox113.Text = "过滤结果"
        '
        'TextBox132
        '
        Me.TextBox132.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox132.Location = New System.Drawing.Point(3, 17)
        Me.TextBox132.Multiline = True
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox132.Size = New System.Drawing.Size(397, 99)
        Me.TextBox132.TabIndex = 0
        '
        'Button275
        '
        Me.Button275.Location = New System.Drawing.Point(167, 462)
        Me.Button275.Name = "Button275"
        Me.Button275.Size = New System.Drawing.Size(38, 23)
        Me.Button275.TabIndex = 37
        Me.Button275.Text = "复制"
        Me.Button275.UseVisualStyleBackColor = True
        '
        'Button206
        '
        Me.Button206.Location = New System.Drawing.Point(205, 462)
        Me.Button206.Name = "Button206"
        Me.Button206.Size = New System.Drawing.Size(78, 23)
        Me.Button206.TabIndex = 36
        Me.Button206.Text = "送条件提取"
        Me.Button206.UseVisualStyleBackColor = True
        '
        'GroupBox59
        '
        Me.GroupBox59.Controls.Add(Me.Label489)
        Me.GroupBox59.Controls.Add(Me.Button347)
        Me.GroupBox59.Controls.Add(Me.Button346)
        Me.GroupBox59.Controls.Add(Me.Button272)
        Me.GroupBox59.Controls.Add(Me.DataGridView1)
        Me.GroupBox59.Controls.Add(Me.Button271)
        Me.GroupBox59.Controls.Add(Me.Label467)
        Me.GroupBox59.Controls.Add(Me.NumericUpDown250)
        Me.GroupBox59.Controls.Add(Me.NumericUpDown249)
        Me.GroupBox59.Location = New System.Drawing.Point(423, 121)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(403, 242)
        Me.GroupBox59.TabIndex = 11
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Text = "规则（勾选列：只计错次数）"
        '
        'Label489
        '
        Me.Label489.AutoSize = True
        Me.Label489.Location = New System.Drawing.Point(181, 215)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(29, 12)
        Me.Label489.TabIndex = 26
        Me.Label489.Text = "容错"
        '
        'Button347
        '
        Me.Button347.Location = New System.Drawing.Point(154, 210)
        Me.Button347.Name = "Button347"
        Me.Button347.Size = New System.Drawing.Size(27, 23)
        Me.Button347.TabIndex = 22
        Me.Button347.Text = "清"
        Me.Button347.UseVisualStyleBackColor = True
        '
        'Button346
        '
        Me.Button346.Location = New System.Drawing.Point(127, 210)
        Me.Button346.Name = "Button346"
        Me.Button346.Size = New System.Drawing.Size(27, 23)
        Me.Button346.TabIndex = 23
        Me.Button346.Text = "删"
        Me.Button346.UseVisualStyleBackColor = True
        '
        'Button272
        '
        Me.Button272.Location = New System.Drawing.Point(332, 210)
        Me.Button272.Name = "Button272"
    End Sub
End Class
