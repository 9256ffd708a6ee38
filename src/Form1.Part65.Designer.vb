Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows 窗体设计器生成的代码 "

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart65()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.NumericUpDown357.Size = New System.Drawing.Size(48, 21)
        Me.NumericUpDown357.TabIndex = 76
        '
        'NumericUpDown359
        '
        Me.NumericUpDown359.Location = New System.Drawing.Point(135, 203)
        Me.NumericUpDown359.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown359.Name = "NumericUpDown359"
        Me.NumericUpDown359.Size = New System.Drawing.Size(48, 21)
        Me.NumericUpDown359.TabIndex = 75
        '
        'Label660
        '
        Me.Label660.AutoSize = True
        Me.Label660.Location = New System.Drawing.Point(82, 207)
        Me.Label660.Name = "Label660"
        Me.Label660.Size = New System.Drawing.Size(53, 12)
        Me.Label660.TabIndex = 74
        Me.Label660.Text = "期数查询"
        '
        'ComboBox98
        '
        Me.ComboBox98.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox98.FormattingEnabled = True
        Me.ComboBox98.Items.AddRange(New Object() {"全部", "第00期", "第10期", "第20期", "第30期", "第40期", "第50期", "第60期", "第70期", "第80期", "第90期", "第100期", "第110期", "第120期"})
        Me.ComboBox98.Location = New System.Drawing.Point(340, 32)
        Me.ComboBox98.Name = "ComboBox98"
        Me.ComboBox98.Size = New System.Drawing.Size(67, 20)
        Me.ComboBox98.TabIndex = 110
        '
        'Label663
        '
        Me.Label663.AutoSize = True
        Me.Label663.Location = New System.Drawing.Point(287, 36)
        Me.Label663.Name = "Label663"
        Me.Label663.Size = New System.Drawing.Size(53, 12)
        Me.Label663.TabIndex = 109
        Me.Label663.Text = "开始期数"
        '
        'ComboBox99
        '
        Me.ComboBox99.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox99.FormattingEnabled = True
        Me.ComboBox99.Items.AddRange(New Object() {"直选复式", "组选复式", "顺子", "对子", "豹子", "包牛牛", "两码合", "两码差", "两码差0", "两码合差", "两码积", "百十个和差", "百十个积差", "中段组", "中分解式", "中大底", "中定位复式", "百十个和", "进位合差", "同胆码", "同胆码1", "同胆码2", "同胆码3", "同胆码4"})
        Me.ComboBox99.Location = New System.Drawing.Point(157, 32)
        Me.ComboBox99.Name = "ComboBox99"
        Me.ComboBox99.Size = New System.Drawing.Size(124, 20)
        Me.ComboBox99.TabIndex = 108
        '
        'Label664
        '
        Me.Label664.AutoSize = True
        Me.Label664.Location = New System.Drawing.Point(104, 36)
        Me.Label664.Name = "Label664"
        Me.Label664.Size = New System.Drawing.Size(53, 12)
        Me.Label664.TabIndex = 107
        Me.Label664.Text = "记录列表"
        '
        'RadioButton151
        '
        Me.RadioButton151.AutoSize = True
        Me.RadioButton151.Location = New System.Drawing.Point(15, 10)
        Me.RadioButton151.Name = "RadioButton151"
        Me.RadioButton151.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton151.TabIndex = 106
        Me.RadioButton151.Text = "冷热历史"
        Me.RadioButton151.UseVisualStyleBackColor = True
        '
        'RadioButton160
        '
        Me.RadioButton160.AutoSize = True
        Me.RadioButton160.Checked = True
        Me.RadioButton160.Location = New System.Drawing.Point(15, 34)
        Me.RadioButton160.Name = "RadioButton160"
        Me.RadioButton160.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton160.TabIndex = 105
        Me.RadioButton160.TabStop = True
        Me.RadioButton160.Text = "排序图"
        Me.RadioButton160.UseVisualStyleBackColor = True
        '
        'GroupBox157
        '
        Me.GroupBox157.Controls.Add(Me.TextBox174)
        Me.GroupBox157.Location = New System.Drawing.Point(627, 13)
        Me.GroupBox157.Name = "GroupBox157"
        Me.GroupBox157.Size = New System.Drawing.Size(104, 332)
        Me.GroupBox157.TabIndex = 103
        Me.GroupBox157.TabStop = False
        Me.GroupBox157.Text = "笔记记录"
        '
        'TextBox174
        '
        Me.TextBox174.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox174.Location = New System.Drawing.Point(3, 23)
        Me.TextBox174.Multiline = True
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox174.Size = New System.Drawing.Size(98, 303)
        Me.TextBox174.TabIndex = 1
        '
        'ComboBox100
        '
        Me.ComboBox100.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox100.FormattingEnabled = True
        Me.ComboBox100.Items.AddRange(New Object() {"全部", "第00期", "第10期", "第20期", "第30期", "第40期", "第50期", "第60期", "第70期", "第80期", "第90期", "第100期", "第110期", "第120期", "第130期", "第140期", "第150期", "第160期", "第170期", "第180期", "第190期", "第200期", "第210期", "第220期", "第230期", "第240期", "第250期", "第260期", "第270期", "第280期", "第290期", "第300期", "第310期", "第320期", "第330期", "第340期", "第350期", "第360期", "第370期", "第380期", "第390期", "第400期", "第410期", "第420期", "第430期", "第440期", "第450期", "第460期", "第470期", "第480期", "第490期", "第500期", "第510期", "第520期", "第530期", "第540期", "第550期", "第560期", "第570期", "第580期", "第590期", "第600期", "第610期", "第620期", "第630期", "第640期", "第650期", "第660期", "第670期", "第680期", "第690期", "第700期", "第710期", "第720期", "第730期", "第740期", "第750期", "第760期", "第770期", "第780期", "第790期", "第800期", "第810期", "第820期", "第830期", "第840期", "第850期", "第860期", "第870期", "第880期", "第890期", "第900期", "第910期", "第920期", "第930期", "第940期", "第950期", "第960期", "第970期", "第980期", "第990期", "第1000期", "第1010期", "第1020期", "第1030期", "第1040期", "第1050期", "第1060期", "第1070期", "第1080期", "第1090期", "第1100期", "第1110期", "第1120期", "第1130期", "第1140期", "第1150期", "第1160期", "第1170期", "第1180期", "第1190期", "第1200期", "第1210期", "第1220期", "第1230期", "第1240期"})
        Me.ComboBox100.Location = New System.Drawing.Point(340, 8)
        Me.ComboBox100.Name = "ComboBox100"
        Me.ComboBox100.Size = New System.Drawing.Size(67, 20)
        Me.ComboBox100.TabIndex = 102
        '
        'Label665
        '
        Me.Label665.AutoSize = True
        Me.Label665.Location = New System.Drawing.Point(287, 12)
        Me.Label665.Name = "Label665"
        Me.Label665.Size = New System.Drawing.Size(53, 12)
        Me.Label665.TabIndex = 101
        Me.Label665.Text = "开始期数"
        '
        'GroupBox158
        '
        Me.GroupBox158.Controls.Add(Me.dgv历史过滤)
        Me.GroupBox158.Location = New System.Drawing.Point(5, 87)
        Me.GroupBox158.Name = "GroupBox158"
        Me.GroupBox158.Size = New System.Drawing.Size(277, 443)
        Me.GroupBox158.TabIndex = 100
        Me.GroupBox158.TabStop = False
        Me.GroupBox158.Text = "过滤历史"
        '
        'dgv历史过滤
        '
        Me.dgv历史过滤.AllowUserToAddRows = False
        Me.dgv历史过滤.AllowUserToDeleteRows = False
        Me.dgv历史过滤.AllowUserToResizeColumns = False
        Me.dgv历史过滤.AllowUserToResizeRows = False
        Me.dgv历史过滤.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle52.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle52.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle52.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle52.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv历史过滤.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle52
        Me.dgv历史过滤.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv历史过滤.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117})
        Me.dgv历史过滤.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv历史过滤.EnableHeadersVisualStyles = False
        Me.dgv历史过滤.Location = New System.Drawing.Point(3, 17)
        Me.dgv历史过滤.Name = "dgv历史过滤"
        Me.dgv历史过滤.RowHeadersVisible = False
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle53.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle53.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv历史过滤.RowsDefaultCellStyle = DataGridViewCellStyle53
        Me.dgv历史过滤.RowTemplate.Height = 18
        Me.dgv历史过滤.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv历史过滤.Size = New System.Drawing.Size(271, 423)
        Me.dgv历史过滤.TabIndex = 55
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn116.HeaderText = "期数"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        Me.DataGridViewTextBoxColumn116.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn116.Width = 35
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn117.HeaderText = "描述"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        Me.DataGridViewTextBoxColumn117.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Button572
        '
        Me.Button572.Location = New System.Drawing.Point(83, 58)
        Me.Button572.Name = "Button572"
        Me.Button572.Size = New System.Drawing.Size(75, 23)
        Me.Button572.TabIndex = 99
        Me.Button572.Text = "解释统计"
        Me.Button572.UseVisualStyleBackColor = True
        '
        'ComboBox101
        '
        Me.ComboBox101.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox101.FormattingEnabled = True
        Me.ComboBox101.Items.AddRange(New Object() {"直选复式", "组选复式", "顺子", "对子", "豹子", "包牛牛", "两码合", "两码差", "两码差0", "两码合差", "两码积", "百十个和差", "百十个积差", "中段组", "中分解式", "中大底", "中定位复式", "百十个和", "进位合差", "同胆码", "同胆码1", "同胆码2", "同胆码3", "同胆码4"})
        Me.ComboBox101.Location = New System.Drawing.Point(157, 8)
        Me.ComboBox101.Name = "ComboBox101"
        Me.ComboBox101.Size = New System.Drawing.Size(124, 20)
        Me.ComboBox101.TabIndex = 98
        '
        'Label666
        '
        Me.Label666.AutoSize = True
        Me.Label666.Location = New System.Drawing.Point(104, 12)
        Me.Label666.Name = "Label666"
        Me.Label666.Size = New System.Drawing.Size(53, 12)
        Me.Label666.TabIndex = 97
        Me.Label666.Text = "记录列表"
        '
        'TabPage39
        '
        Me.TabPage39.Controls.Add(Me.Label677)
        Me.TabPage39.Controls.Add(Me.NumericUpDown375)
        Me.TabPage39.Controls.Add(Me.CheckBox243)
        Me.TabPage39.Controls.Add(Me.ComboBox104)
        Me.TabPage39.Controls.Add(Me.CheckBox242)
        Me.TabPage39.Controls.Add(Me.Button595)
        Me.TabPage39.Controls.Add(Me.Button577)
        Me.TabPage39.Controls.Add(Me.Button576)
        Me.TabPage39.Controls.Add(Me.GroupBox163)
        Me.TabPage39.Controls.Add(Me.CheckBox236)
        Me.TabPage39.Controls.Add(Me.NumericUpDown367)
        Me.TabPage39.Controls.Add(Me.Label656)
        Me.TabPage39.Controls.Add(Me.Button575)
        Me.TabPage39.Controls.Add(Me.GroupBox162)
        Me.TabPage39.Location = New System.Drawing.Point(4, 49)
        Me.TabPage39.Name = "TabPage39"
        Me.TabPage39.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage39.Size = New System.Drawing.Size(844, 551)
        Me.TabPage39.TabIndex = 23
        Me.TabPage39.Text = "冷热转换"
        Me.TabPage39.UseVisualStyleBackColor = True
        '
        'Label677
        '
        Me.Label677.AutoSize = True
        Me.Label677.Location = New System.Drawing.Point(97, 301)
        Me.Label677.Name = "Label677"
        Me.Label677.Size = New System.Drawing.Size(41, 12)
        Me.Label677.TabIndex = 101
        Me.Label677.Text = "移位大"
        '
        'NumericUpDown375
        '
        Me.NumericUpDown375.Location = New System.Drawing.Point(64, 297)
        Me.NumericUpDown375.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown375.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown375.Name = "NumericUpDown375"
        Me.NumericUpDown375.Size = New System.Drawing.Size(33, 21)
        Me.NumericUpDown375.TabIndex = 100
        Me.NumericUpDown375.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckBox243
        '
        Me.CheckBox243.AutoSize = True
        Me.CheckBox243.Location = New System.Drawing.Point(177, 299)
        Me.CheckBox243.Name = "CheckBox243"
        Me.CheckBox243.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox243.TabIndex = 99
        Me.CheckBox243.Text = "指标"
        Me.CheckBox243.UseVisualStyleBackColor = True
        '
        'ComboBox104
        '
        Me.ComboBox104.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox104.FormattingEnabled = True
        Me.ComboBox104.Items.AddRange(New Object() {"全部", "第一行"})
        Me.ComboBox104.Location = New System.Drawing.Point(138, 297)
        Me.ComboBox104.Name = "ComboBox104"
        Me.ComboBox104.Size = New System.Drawing.Size(39, 20)
        Me.ComboBox104.TabIndex = 98
        '
        'CheckBox242
        '
        Me.CheckBox242.AutoSize = True
        Me.CheckBox242.Location = New System.Drawing.Point(16, 299)
        Me.CheckBox242.Name = "CheckBox242"
        Me.CheckBox242.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox242.TabIndex = 97
        Me.CheckBox242.Text = "全选"
        Me.CheckBox242.UseVisualStyleBackColor = True
        '
        'Button595
        '
        Me.Button595.Location = New System.Drawing.Point(732, 297)
        Me.Button595.Name = "Button595"
        Me.Button595.Size = New System.Drawing.Size(103, 21)
        Me.Button595.TabIndex = 91
        Me.Button595.Text = "按段号还原"
        Me.Button595.UseVisualStyleBackColor = True
        '
        'Button577
        '
        Me.Button577.Location = New System.Drawing.Point(630, 296)
        Me.Button577.Name = "Button577"
        Me.Button577.Size = New System.Drawing.Size(102, 23)
        Me.Button577.TabIndex = 64
        Me.Button577.Text = "冷热画线还原"
        Me.Button577.UseVisualStyleBackColor = True
        '
        'Button576
        '
        Me.Button576.Location = New System.Drawing.Point(528, 296)
        Me.Button576.Name = "Button576"
        Me.Button576.Size = New System.Drawing.Size(102, 23)
        Me.Button576.TabIndex = 63
        Me.Button576.Text = "冷热画线选择"
        Me.Button576.UseVisualStyleBackColor = True
        '
        'GroupBox163
        '
        Me.GroupBox163.Controls.Add(Me.Label662)
        Me.GroupBox163.Controls.Add(Me.dgv冷热排序)
        Me.GroupBox163.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox163.Name = "GroupBox163"
        Me.GroupBox163.Size = New System.Drawing.Size(835, 281)
        Me.GroupBox163.TabIndex = 62
        Me.GroupBox163.TabStop = False
        '
        'Label662
        '
        Me.Label662.AutoSize = True
        Me.Label662.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label662.Location = New System.Drawing.Point(113, 2)
        Me.Label662.Name = "Label662"
        Me.Label662.Size = New System.Drawing.Size(652, 12)
        Me.Label662.TabIndex = 65
        Me.Label662.Text = "冷热高低概率,当期号码数据----主副码所在热段号开出数,主副码号热段号所在下降数,冷号开出数，只开新热，主副码所在冷段号开出数,主副码号冷段号所在上" & _
            "升数,冷号从冷转热开出数"
        '
        'dgv冷热排序
        '
        Me.dgv冷热排序.AllowUserToAddRows = True
        Me.dgv冷热排序.AllowUserToDeleteRows = False
        Me.dgv冷热排序.AllowUserToResizeColumns = False
        Me.dgv冷热排序.AllowUserToResizeRows = False
        Me.dgv冷热排序.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle54.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle54.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle54.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv冷热排序.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle54
        Me.dgv冷热排序.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv冷热排序.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column23, Me.Column24, Me.Column41, Me.Column42, Me.Column26, Me.Column27, Me.Column28, Me.Column35, Me.Column29, Me.Column31, Me.Column30, Me.Column32, Me.Column33})
        Me.dgv冷热排序.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv冷热排序.EnableHeadersVisualStyles = False
        Me.dgv冷热排序.Location = New System.Drawing.Point(3, 17)
        Me.dgv冷热排序.Name = "dgv冷热排序"
        Me.dgv冷热排序.RowHeadersVisible = False
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle55.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle55.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv冷热排序.RowsDefaultCellStyle = DataGridViewCellStyle55
        Me.dgv冷热排序.RowTemplate.Height = 18
        Me.dgv冷热排序.Size = New System.Drawing.Size(829, 261)
        Me.dgv冷热排序.TabIndex = 56
        '
        'Column23
        '
        Me.Column23.HeaderText = "方案"
        Me.Column23.Name = "方案"
        Me.Column23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column24
        '
        Me.Column24.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column24.HeaderText = "冷热参数"
        Me.Column24.Name = "冷热参数"
        Me.Column24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column24.Width = 60
        '
        'Column41
        '
        Me.Column41.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column41.HeaderText = "期数"
        Me.Column41.Name = "期数"
        Me.Column41.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column41.Width = 35
        '
        'Column42
        '
        Me.Column42.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column42.HeaderText = "计算"
        Me.Column42.Name = "计算"
        Me.Column42.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column42.Width = 75
        '
        'Column26
        '
        Me.Column26.HeaderText = "手数"
        Me.Column26.Name = "手数"
        Me.Column26.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column27
        '
        Me.Column27.HeaderText = "和数加减"
        Me.Column27.Name = "和数加减"
        Me.Column27.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column28
        '
        Me.Column28.HeaderText = "冷热参数码"
        Me.Column28.Name = "冷热参数码"
        Me.Column28.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column35
        '
        Me.Column35.HeaderText = "当前连不中"
        Me.Column35.Name = "最多不中6"
        '
        'Column29
        '
        Me.Column29.HeaderText = "最长连不中"
        Me.Column29.Name = "最多中6"
        Me.Column29.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column31
        '
        Me.Column31.HeaderText = "当前连中"
        Me.Column31.Name = "总不中6"
        Me.Column31.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column30
        '
        Me.Column30.HeaderText = "最长连中"
        Me.Column30.Name = "总中6"
        Me.Column30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column32
        '
        Me.Column32.HeaderText = "中率"
        Me.Column32.Name = "百分比"
        Me.Column32.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column33
        '
        Me.Column33.HeaderText = "疑热"
        Me.Column33.Name = "Column33"
        Me.Column33.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'CheckBox236
        '
        Me.CheckBox236.AutoSize = True
        Me.CheckBox236.Location = New System.Drawing.Point(432, 299)
        Me.CheckBox236.Name = "CheckBox236"
        Me.CheckBox236.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox236.TabIndex = 61
        Me.CheckBox236.Text = "隐藏已解释过"
        Me.CheckBox236.UseVisualStyleBackColor = True
        '
        'NumericUpDown367
        '
        Me.NumericUpDown367.Location = New System.Drawing.Point(308, 297)
        Me.NumericUpDown367.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown367.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown367.Name = "NumericUpDown367"
        Me.NumericUpDown367.Size = New System.Drawing.Size(49, 21)
        Me.NumericUpDown367.TabIndex = 60
        Me.NumericUpDown367.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label656
        '
        Me.Label656.AutoSize = True
        Me.Label656.Location = New System.Drawing.Point(231, 301)
        Me.Label656.Name = "Label656"
        Me.Label656.Size = New System.Drawing.Size(77, 12)
        Me.Label656.TabIndex = 59
        Me.Label656.Text = "最近统计期数"
        '
        'Button575
        '
        Me.Button575.Location = New System.Drawing.Point(357, 296)
        Me.Button575.Name = "Button575"
        Me.Button575.Size = New System.Drawing.Size(75, 23)
        Me.Button575.TabIndex = 58
        Me.Button575.Text = "立即统计"
        Me.Button575.UseVisualStyleBackColor = True
        '
        'GroupBox162
        '
        Me.GroupBox162.Controls.Add(Me.dgv冷热历史)
        Me.GroupBox162.Location = New System.Drawing.Point(6, 320)
        Me.GroupBox162.Name = "GroupBox162"
        Me.GroupBox162.Size = New System.Drawing.Size(832, 225)
        Me.GroupBox162.TabIndex = 57
        Me.GroupBox162.TabStop = False
        Me.GroupBox162.Text = "冷热历史"
        '
        'dgv冷热历史
        '
        Me.dgv冷热历史.AllowUserToAddRows = False
        Me.dgv冷热历史.AllowUserToDeleteRows = False
        Me.dgv冷热历史.AllowUserToResizeColumns = False
        Me.dgv冷热历史.AllowUserToResizeRows = False
        Me.dgv冷热历史.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle56.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle56.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle56.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle56.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle56.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle56.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv冷热历史.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle56
        Me.dgv冷热历史.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv冷热历史.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120, Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122, Me.DataGridViewTextBoxColumn123})
        Me.dgv冷热历史.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv冷热历史.EnableHeadersVisualStyles = False
        Me.dgv冷热历史.Location = New System.Drawing.Point(3, 17)
        Me.dgv冷热历史.Name = "dgv冷热历史"
        Me.dgv冷热历史.RowHeadersVisible = False
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle57.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv冷热历史.RowsDefaultCellStyle = DataGridViewCellStyle57
        Me.dgv冷热历史.RowTemplate.Height = 18
        Me.dgv冷热历史.Size = New System.Drawing.Size(826, 205)
        Me.dgv冷热历史.TabIndex = 58
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.HeaderText = "排数"
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        Me.DataGridViewTextBoxColumn119.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn120.HeaderText = "冷热%"
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        Me.DataGridViewTextBoxColumn120.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn120.Width = 60
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.HeaderText = "热"
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        Me.DataGridViewTextBoxColumn121.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.HeaderText = "冷"
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        Me.DataGridViewTextBoxColumn122.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.HeaderText = "疑"
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        Me.DataGridViewTextBoxColumn123.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TabPage40
        '
        Me.TabPage40.Controls.Add(Me.NumericUpDown373)
        Me.TabPage40.Controls.Add(Me.Label675)
        Me.TabPage40.Controls.Add(Me.NumericUpDown374)
        Me.TabPage40.Controls.Add(Me.Button591)
        Me.TabPage40.Controls.Add(Me.Button583)
        Me.TabPage40.Controls.Add(Me.Button581)
        Me.TabPage40.Controls.Add(Me.RadioButton172)
        Me.TabPage40.Controls.Add(Me.RadioButton171)
        Me.TabPage40.Controls.Add(Me.Label673)
        Me.TabPage40.Controls.Add(Me.ComboBox103)
        Me.TabPage40.Controls.Add(Me.Button582)
        Me.TabPage40.Controls.Add(Me.NumericUpDown大底走势统计期数)
        Me.TabPage40.Controls.Add(Me.Label670)
        Me.TabPage40.Controls.Add(Me.GroupBox165)
        Me.TabPage40.Controls.Add(Me.Button578)
        Me.TabPage40.Controls.Add(Me.Button579)
        Me.TabPage40.Controls.Add(Me.Button580)
        Me.TabPage40.Controls.Add(Me.GroupBox164)
        Me.TabPage40.Controls.Add(Me.CheckBox237)
        Me.TabPage40.Location = New System.Drawing.Point(4, 49)
        Me.TabPage40.Name = "TabPage40"
        Me.TabPage40.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage40.Size = New System.Drawing.Size(844, 551)
        Me.TabPage40.TabIndex = 24
        Me.TabPage40.Text = "冷热夹心"
        Me.TabPage40.UseVisualStyleBackColor = True
        '
        'NumericUpDown373
        '
        Me.NumericUpDown373.Location = New System.Drawing.Point(348, 239)
        Me.NumericUpDown373.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown373.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown373.Name = "NumericUpDown373"
        Me.NumericUpDown373.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown373.TabIndex = 98
        Me.NumericUpDown373.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label675
        '
        Me.Label675.AutoSize = True
        Me.Label675.Location = New System.Drawing.Point(337, 243)
        Me.Label675.Name = "Label675"
        Me.Label675.Size = New System.Drawing.Size(11, 12)
        Me.Label675.TabIndex = 97
        Me.Label675.Text = "L"
        '
        'NumericUpDown374
        '
        Me.NumericUpDown374.Location = New System.Drawing.Point(283, 239)
        Me.NumericUpDown374.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown374.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown374.Name = "NumericUpDown374"
    End Sub

#End Region

End Class
