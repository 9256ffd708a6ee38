Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart39()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn58.HeaderText = "期号"
        Me.DataGridViewTextBoxColumn58.Name = "col_qishu"
        Me.DataGridViewTextBoxColumn58.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn79.HeaderText = "结果"
        Me.DataGridViewTextBoxColumn79.Name = "col_result_tema"
        Me.DataGridViewTextBoxColumn79.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn79.Width = 60
        '
        'DataGridViewCheckBoxColumn30
        '
        Me.DataGridViewCheckBoxColumn30.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewCheckBoxColumn30.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn30.HeaderText = "中"
        Me.DataGridViewCheckBoxColumn30.Name = "col_zhong_tema"
        Me.DataGridViewCheckBoxColumn30.Width = 35
        '
        'GroupBox84
        '
        Me.GroupBox84.Controls.Add(Me.TabControl12)
        Me.GroupBox84.Location = New System.Drawing.Point(5, 55)
        Me.GroupBox84.Name = "GroupBox84"
        Me.GroupBox84.Size = New System.Drawing.Size(412, 404)
        Me.GroupBox84.TabIndex = 45
        Me.GroupBox84.TabStop = False
        Me.GroupBox84.Text = "监控与统计"
        '
        'TabControl12
        '
        Me.TabControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl12.Location = New System.Drawing.Point(3, 17)
        Me.TabControl12.Name = "TabControl12"
        Me.TabControl12.SelectedIndex = 0
        Me.TabControl12.Size = New System.Drawing.Size(406, 384)
        Me.TabControl12.TabIndex = 0
        '
        'Button411
        '
        Me.Button411.Location = New System.Drawing.Point(81, 462)
        Me.Button411.Name = "Button411"
        Me.Button411.Size = New System.Drawing.Size(86, 23)
        Me.Button411.TabIndex = 56
        Me.Button411.Text = "清空统计"
        Me.Button411.UseVisualStyleBackColor = True
        '
        'TabPage26
        '
        Me.TabPage26.Controls.Add(Me.Button243)
        Me.TabPage26.Controls.Add(Me.ComboBox65)
        Me.TabPage26.Controls.Add(Me.Button244)
        Me.TabPage26.Controls.Add(Me.Button245)
        Me.TabPage26.Controls.Add(Me.Button246)
        Me.TabPage26.Controls.Add(Me.Button316)
        Me.TabPage26.Controls.Add(Me.GroupBox87)
        Me.TabPage26.Controls.Add(Me.GroupBox86)
        Me.TabPage26.Controls.Add(Me.GroupBox121)
        Me.TabPage26.Controls.Add(Me.GroupBox85)
        Me.TabPage26.Controls.Add(Me.GroupBox88)
        Me.TabPage26.Controls.Add(Me.Button412)
        Me.TabPage26.Location = New System.Drawing.Point(4, 49)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage26.Size = New System.Drawing.Size(830, 492)
        Me.TabPage26.TabIndex = 17
        Me.TabPage26.Text = "加秒拦"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'Button243
        '
        Me.Button243.Location = New System.Drawing.Point(170, 462)
        Me.Button243.Name = "Button243"
        Me.Button243.Size = New System.Drawing.Size(22, 23)
        Me.Button243.TabIndex = 79
        Me.Button243.Text = "*"
        Me.Button243.UseVisualStyleBackColor = True
        '
        'ComboBox65
        '
        Me.ComboBox65.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox65.FormattingEnabled = True
        Me.ComboBox65.Items.AddRange(New Object() {"不操作", "关闭采集", "开始采集"})
        Me.ComboBox65.Location = New System.Drawing.Point(250, 463)
        Me.ComboBox65.Name = "ComboBox65"
        Me.ComboBox65.Size = New System.Drawing.Size(78, 20)
        Me.ComboBox65.TabIndex = 78
        '
        'Button244
        '
        Me.Button244.Location = New System.Drawing.Point(328, 462)
        Me.Button244.Name = "Button244"
        Me.Button244.Size = New System.Drawing.Size(86, 23)
        Me.Button244.TabIndex = 77
        Me.Button244.Text = "全选/不全选"
        Me.Button244.UseVisualStyleBackColor = True
        '
        'Button245
        '
        Me.Button245.Location = New System.Drawing.Point(46, 462)
        Me.Button245.Name = "Button245"
        Me.Button245.Size = New System.Drawing.Size(38, 23)
        Me.Button245.TabIndex = 76
        Me.Button245.Text = "删除"
        Me.Button245.UseVisualStyleBackColor = True
        '
        'Button246
        '
        Me.Button246.Location = New System.Drawing.Point(8, 462)
        Me.Button246.Name = "Button246"
        Me.Button246.Size = New System.Drawing.Size(38, 23)
        Me.Button246.TabIndex = 75
        Me.Button246.Text = "增加"
        Me.Button246.UseVisualStyleBackColor = True
        '
        'Button316
        '
        Me.Button316.Location = New System.Drawing.Point(192, 462)
        Me.Button316.Name = "Button316"
        Me.Button316.Size = New System.Drawing.Size(58, 23)
        Me.Button316.TabIndex = 74
        Me.Button316.Text = "测试号码"
        Me.Button316.UseVisualStyleBackColor = True
        '
        'GroupBox87
        '
        Me.GroupBox87.Controls.Add(Me.Label350)
        Me.GroupBox87.Controls.Add(Me.Label351)
        Me.GroupBox87.Controls.Add(Me.NumericUpDown170)
        Me.GroupBox87.Controls.Add(Me.NumericUpDown171)
        Me.GroupBox87.Controls.Add(Me.DataGridView10)
        Me.GroupBox87.Controls.Add(Me.Label497)
        Me.GroupBox87.Controls.Add(Me.Button317)
        Me.GroupBox87.Controls.Add(Me.Button318)
        Me.GroupBox87.Controls.Add(Me.Button364)
        Me.GroupBox87.Controls.Add(Me.Button365)
        Me.GroupBox87.Controls.Add(Me.Button385)
        Me.GroupBox87.Controls.Add(Me.Label516)
        Me.GroupBox87.Controls.Add(Me.NumericUpDown283)
        Me.GroupBox87.Controls.Add(Me.NumericUpDown284)
        Me.GroupBox87.Controls.Add(Me.ComboBox31)
        Me.GroupBox87.Controls.Add(Me.Label517)
        Me.GroupBox87.Location = New System.Drawing.Point(423, 121)
        Me.GroupBox87.Name = "GroupBox87"
        Me.GroupBox87.Size = New System.Drawing.Size(403, 242)
        Me.GroupBox87.TabIndex = 72
        Me.GroupBox87.TabStop = False
        Me.GroupBox87.Text = "条件"
        '
        'Label350
        '
        Me.Label350.AutoSize = True
        Me.Label350.Location = New System.Drawing.Point(160, 189)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(53, 12)
        Me.Label350.TabIndex = 93
        Me.Label350.Text = "无连胆码"
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.Location = New System.Drawing.Point(250, 189)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(11, 12)
        Me.Label351.TabIndex = 90
        Me.Label351.Text = "-"
        '
        'NumericUpDown170
        '
        Me.NumericUpDown170.Location = New System.Drawing.Point(213, 185)
        Me.NumericUpDown170.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown170.Name = "NumericUpDown170"
        Me.NumericUpDown170.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown170.TabIndex = 91
        '
        'NumericUpDown171
        '
        Me.NumericUpDown171.Location = New System.Drawing.Point(261, 185)
        Me.NumericUpDown171.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown171.Name = "NumericUpDown171"
        Me.NumericUpDown171.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown171.TabIndex = 92
        Me.NumericUpDown171.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DataGridView10
        '
        Me.DataGridView10.AllowUserToAddRows = False
        Me.DataGridView10.AllowUserToDeleteRows = False
        Me.DataGridView10.AllowUserToResizeColumns = False
        Me.DataGridView10.AllowUserToResizeRows = False
        Me.DataGridView10.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle83.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle83.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle83.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle83.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle83.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle83.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView10.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle83
        Me.DataGridView10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView10.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn74, Me.DataGridViewCheckBoxColumn31})
        Me.DataGridView10.EnableHeadersVisualStyles = False
        Me.DataGridView10.Location = New System.Drawing.Point(3, 17)
        Me.DataGridView10.Name = "DataGridView10"
        Me.DataGridView10.RowHeadersVisible = False
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle84.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle84.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView10.RowsDefaultCellStyle = DataGridViewCellStyle84
        Me.DataGridView10.RowTemplate.Height = 18
        Me.DataGridView10.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView10.Size = New System.Drawing.Size(397, 161)
        Me.DataGridView10.TabIndex = 89
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn59.HeaderText = "序"
        Me.DataGridViewTextBoxColumn59.Name = "col_bdw_mr_xuhao"
        Me.DataGridViewTextBoxColumn59.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn59.Width = 35
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn60.HeaderText = "期号"
        Me.DataGridViewTextBoxColumn60.Name = "col_bdw_mr_qishu"
        Me.DataGridViewTextBoxColumn60.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn74.HeaderText = "结果"
        Me.DataGridViewTextBoxColumn74.Name = "col_bdw_mr_result_tema"
        Me.DataGridViewTextBoxColumn74.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn74.Width = 60
        '
        'DataGridViewCheckBoxColumn31
        '
        Me.DataGridViewCheckBoxColumn31.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewCheckBoxColumn31.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn31.HeaderText = "中"
        Me.DataGridViewCheckBoxColumn31.Name = "col_bdw_mr_zhong_tema"
        Me.DataGridViewCheckBoxColumn31.Width = 35
        '
        'Label497
        '
        Me.Label497.AutoSize = True
        Me.Label497.Location = New System.Drawing.Point(22, 189)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(53, 12)
        Me.Label497.TabIndex = 88
        Me.Label497.Text = "前连胆码"
        '
        'Button317
        '
        Me.Button317.Location = New System.Drawing.Point(22, 210)
        Me.Button317.Name = "Button317"
        Me.Button317.Size = New System.Drawing.Size(40, 23)
        Me.Button317.TabIndex = 87
        Me.Button317.Text = "全选"
        Me.Button317.UseVisualStyleBackColor = True
        '
        'Button318
        '
        Me.Button318.Location = New System.Drawing.Point(154, 210)
        Me.Button318.Name = "Button318"
        Me.Button318.Size = New System.Drawing.Size(27, 23)
        Me.Button318.TabIndex = 86
        Me.Button318.Text = "清空"
        Me.Button318.UseVisualStyleBackColor = True
        '
        'Button364
        '
        Me.Button364.Location = New System.Drawing.Point(127, 210)
        Me.Button364.Name = "Button364"
        Me.Button364.Size = New System.Drawing.Size(27, 23)
        Me.Button364.TabIndex = 85
        Me.Button364.Text = "减"
        Me.Button364.UseVisualStyleBackColor = True
        '
        'Button365
        '
        Me.Button365.Location = New System.Drawing.Point(224, 210)
        Me.Button365.Name = "Button365"
        Me.Button365.Size = New System.Drawing.Size(61, 23)
        Me.Button365.TabIndex = 84
        Me.Button365.Text = "替换蓝球"
        Me.Button365.UseVisualStyleBackColor = True
        '
        'Button385
        '
        Me.Button385.Location = New System.Drawing.Point(187, 210)
        Me.Button385.Name = "Button385"
        Me.Button385.Size = New System.Drawing.Size(37, 23)
        Me.Button385.TabIndex = 83
        Me.Button385.Text = "条件"
        Me.Button385.UseVisualStyleBackColor = True
        '
        'Label516
        '
        Me.Label516.AutoSize = True
        Me.Label516.Location = New System.Drawing.Point(112, 189)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(11, 12)
        Me.Label516.TabIndex = 80
        Me.Label516.Text = "-"
        '
        'NumericUpDown283
        '
        Me.NumericUpDown283.Location = New System.Drawing.Point(75, 185)
        Me.NumericUpDown283.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown283.Name = "NumericUpDown283"
        Me.NumericUpDown283.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown283.TabIndex = 81
        '
        'NumericUpDown284
        '
        Me.NumericUpDown284.Location = New System.Drawing.Point(123, 185)
        Me.NumericUpDown284.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown284.Name = "NumericUpDown284"
        Me.NumericUpDown284.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown284.TabIndex = 82
        Me.NumericUpDown284.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBox31
        '
        Me.ComboBox31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {"50%", "55%", "60%", "65%", "70%", "75%", "80%", "100%", "95%", "10%", "20%", "30%", "40%", "90%"})
        Me.ComboBox31.Location = New System.Drawing.Point(79, 211)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox31.TabIndex = 79
        '
        'Label517
        '
        Me.Label517.AutoSize = True
        Me.Label517.Location = New System.Drawing.Point(62, 215)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(17, 12)
        Me.Label517.TabIndex = 78
        Me.Label517.Text = "或"
        '
        'GroupBox86
        '
        Me.GroupBox86.Controls.Add(Me.Label340)
        Me.GroupBox86.Controls.Add(Me.NumericUpDown172)
        Me.GroupBox86.Controls.Add(Me.NumericUpDown173)
        Me.GroupBox86.Controls.Add(Me.Label341)
        Me.GroupBox86.Controls.Add(Me.Label342)
        Me.GroupBox86.Controls.Add(Me.Button319)
        Me.GroupBox86.Controls.Add(Me.CheckBox161)
        Me.GroupBox86.Controls.Add(Me.Label466)
        Me.GroupBox86.Controls.Add(Me.NumericUpDown265)
        Me.GroupBox86.Controls.Add(Me.NumericUpDown266)
        Me.GroupBox86.Controls.Add(Me.Label468)
        Me.GroupBox86.Controls.Add(Me.Label469)
        Me.GroupBox86.Location = New System.Drawing.Point(423, 55)
        Me.GroupBox86.Name = "GroupBox86"
        Me.GroupBox86.Size = New System.Drawing.Size(403, 53)
        Me.GroupBox86.TabIndex = 65
        Me.GroupBox86.TabStop = False
        Me.GroupBox86.Text = "组"
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Location = New System.Drawing.Point(243, 25)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(17, 12)
        Me.Label340.TabIndex = 27
        Me.Label340.Text = "蓝"
        '
        'NumericUpDown172
        '
        Me.NumericUpDown172.Location = New System.Drawing.Point(214, 21)
        Me.NumericUpDown172.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown172.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown172.Name = "NumericUpDown172"
        Me.NumericUpDown172.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown172.TabIndex = 26
        Me.NumericUpDown172.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown173
        '
        Me.NumericUpDown173.Location = New System.Drawing.Point(174, 21)
        Me.NumericUpDown173.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown173.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown173.Name = "NumericUpDown173"
        Me.NumericUpDown173.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown173.TabIndex = 25
        Me.NumericUpDown173.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.Location = New System.Drawing.Point(203, 25)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(11, 12)
        Me.Label341.TabIndex = 24
        Me.Label341.Text = "-"
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Location = New System.Drawing.Point(145, 25)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(29, 12)
        Me.Label342.TabIndex = 23
        Me.Label342.Text = "前中"
        '
        'Button319
        '
        Me.Button319.Location = New System.Drawing.Point(332, 20)
        Me.Button319.Name = "Button319"
        Me.Button319.Size = New System.Drawing.Size(65, 23)
        Me.Button319.TabIndex = 20
        Me.Button319.Text = "复制数据"
        Me.Button319.UseVisualStyleBackColor = True
        '
        'CheckBox161
        '
        Me.CheckBox161.AutoSize = True
        Me.CheckBox161.Location = New System.Drawing.Point(260, 23)
        Me.CheckBox161.Name = "CheckBox161"
        Me.CheckBox161.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox161.TabIndex = 22
        Me.CheckBox161.Text = "只选加秒"
        Me.CheckBox161.UseVisualStyleBackColor = True
        '
        'Label466
        '
        Me.Label466.AutoSize = True
        Me.Label466.Location = New System.Drawing.Point(104, 25)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(41, 12)
        Me.Label466.TabIndex = 16
        Me.Label466.Text = "共胆中"
        '
        'NumericUpDown265
        '
        Me.NumericUpDown265.Location = New System.Drawing.Point(75, 21)
        Me.NumericUpDown265.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown265.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown265.Name = "NumericUpDown265"
        Me.NumericUpDown265.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown265.TabIndex = 15
        Me.NumericUpDown265.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown266
        '
        Me.NumericUpDown266.Location = New System.Drawing.Point(35, 21)
        Me.NumericUpDown266.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown266.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown266.Name = "NumericUpDown266"
        Me.NumericUpDown266.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown266.TabIndex = 14
        Me.NumericUpDown266.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label468
        '
        Me.Label468.AutoSize = True
        Me.Label468.Location = New System.Drawing.Point(64, 25)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(11, 12)
        Me.Label468.TabIndex = 13
        Me.Label468.Text = "-"
        '
        'Label469
        '
        Me.Label469.AutoSize = True
        Me.Label469.Location = New System.Drawing.Point(6, 25)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(29, 12)
        Me.Label469.TabIndex = 12
        Me.Label469.Text = "前胆"
        '
        'GroupBox121
        '
        Me.GroupBox121.Controls.Add(Me.CheckBox170)
        Me.GroupBox121.Controls.Add(Me.CheckBox181)
        Me.GroupBox121.Controls.Add(Me.ComboBox44)
        Me.GroupBox121.Controls.Add(Me.Label338)
        Me.GroupBox121.Controls.Add(Me.Label339)
        Me.GroupBox121.Controls.Add(Me.Label343)
        Me.GroupBox121.Controls.Add(Me.NumericUpDown174)
        Me.GroupBox121.Controls.Add(Me.Label344)
        Me.GroupBox121.Controls.Add(Me.Button320)
        Me.GroupBox121.Controls.Add(Me.Label345)
        Me.GroupBox121.Controls.Add(Me.Label346)
        Me.GroupBox121.Controls.Add(Me.Label347)
        Me.GroupBox121.Controls.Add(Me.Label348)
        Me.GroupBox121.Controls.Add(Me.NumericUpDown175)
        Me.GroupBox121.Controls.Add(Me.NumericUpDown176)
        Me.GroupBox121.Controls.Add(Me.Label349)
        Me.GroupBox121.Controls.Add(Me.NumericUpDown177)
        Me.GroupBox121.Controls.Add(Me.NumericUpDown178)
        Me.GroupBox121.Controls.Add(Me.NumericUpDown179)
        Me.GroupBox121.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox121.Name = "GroupBox121"
        Me.GroupBox121.Size = New System.Drawing.Size(821, 44)
        Me.GroupBox121.TabIndex = 64
        Me.GroupBox121.TabStop = False
        Me.GroupBox121.Text = "添加位"
        '
        'CheckBox170
        '
        Me.CheckBox170.AutoSize = True
        Me.CheckBox170.Location = New System.Drawing.Point(667, 16)
        Me.CheckBox170.Name = "CheckBox170"
        Me.CheckBox170.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox170.TabIndex = 70
        Me.CheckBox170.Text = "加入单组"
        Me.CheckBox170.UseVisualStyleBackColor = True
        '
        'CheckBox181
        '
        Me.CheckBox181.AutoSize = True
        Me.CheckBox181.Location = New System.Drawing.Point(619, 16)
        Me.CheckBox181.Name = "CheckBox181"
        Me.CheckBox181.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox181.TabIndex = 69
        Me.CheckBox181.Text = "排雷"
        Me.CheckBox181.UseVisualStyleBackColor = True
        '
        'ComboBox44
        '
        Me.ComboBox44.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Items.AddRange(New Object() {"50%", "55%", "60%", "65%", "70%", "75%", "80%", "100%", "95%", "10%", "20%", "30%", "40%", "90%"})
        Me.ComboBox44.Location = New System.Drawing.Point(547, 14)
        Me.ComboBox44.Name = "ComboBox44"
        Me.ComboBox44.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox44.TabIndex = 68
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.Location = New System.Drawing.Point(530, 18)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(17, 12)
        Me.Label338.TabIndex = 67
        Me.Label338.Text = "或"
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Location = New System.Drawing.Point(401, 18)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(17, 12)
        Me.Label339.TabIndex = 66
        Me.Label339.Text = "且"
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.Location = New System.Drawing.Point(513, 18)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(17, 12)
        Me.Label343.TabIndex = 65
        Me.Label343.Text = "不"
        '
        'NumericUpDown174
        '
        Me.NumericUpDown174.Location = New System.Drawing.Point(484, 14)
        Me.NumericUpDown174.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown174.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown174.Name = "NumericUpDown174"
        Me.NumericUpDown174.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown174.TabIndex = 64
        Me.NumericUpDown174.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Location = New System.Drawing.Point(247, 18)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(11, 12)
        Me.Label344.TabIndex = 62
        Me.Label344.Text = "中"
        '
        'Button320
        '
        Me.Button320.Location = New System.Drawing.Point(750, 13)
        Me.Button320.Name = "Button320"
        Me.Button320.Size = New System.Drawing.Size(65, 23)
        Me.Button320.TabIndex = 11
        Me.Button320.Text = "增加位"
        Me.Button320.UseVisualStyleBackColor = True
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.Location = New System.Drawing.Point(113, 18)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(41, 12)
        Me.Label345.TabIndex = 63
        Me.Label345.Text = "前共胆"
        '
        'Label346
        '
        Me.Label346.AutoSize = True
        Me.Label346.Location = New System.Drawing.Point(7, 18)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(53, 12)
        Me.Label346.TabIndex = 58
        Me.Label346.Text = "期数范围"
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.Location = New System.Drawing.Point(267, 18)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(77, 12)
        Me.Label347.TabIndex = 59
        Me.Label347.Text = "时间有奖开区"
        '
        'Label348
        '
        Me.Label348.AutoSize = True
        Me.Label348.Location = New System.Drawing.Point(456, 18)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(17, 12)
        Me.Label348.TabIndex = 60
        Me.Label348.Text = "是"
        '
        'NumericUpDown175
        '
        Me.NumericUpDown175.Location = New System.Drawing.Point(418, 14)
        Me.NumericUpDown175.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown175.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown175.Name = "NumericUpDown175"
        Me.NumericUpDown175.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown175.TabIndex = 57
        Me.NumericUpDown175.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown176
        '
        Me.NumericUpDown176.Location = New System.Drawing.Point(344, 14)
        Me.NumericUpDown176.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown176.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown176.Name = "NumericUpDown176"
        Me.NumericUpDown176.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown176.TabIndex = 56
        Me.NumericUpDown176.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.Location = New System.Drawing.Point(192, 18)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(17, 12)
        Me.Label349.TabIndex = 55
        Me.Label349.Text = "有"
        '
        'NumericUpDown177
        '
        Me.NumericUpDown177.Location = New System.Drawing.Point(209, 14)
        Me.NumericUpDown177.Name = "NumericUpDown177"
        Me.NumericUpDown177.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown177.TabIndex = 54
        Me.NumericUpDown177.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown178
        '
        Me.NumericUpDown178.Location = New System.Drawing.Point(154, 14)
        Me.NumericUpDown178.Name = "NumericUpDown178"
        Me.NumericUpDown178.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown178.TabIndex = 53
        Me.NumericUpDown178.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown179
        '
        Me.NumericUpDown179.Location = New System.Drawing.Point(60, 14)
        Me.NumericUpDown179.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.NumericUpDown179.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown179.Name = "NumericUpDown179"
    End Sub

End Class
