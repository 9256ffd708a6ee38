Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    'NOTE: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart45()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        ComboBox52.FormattingEnabled = True
        ComboBox52.Items.AddRange(New Object() {"xyscs", "ylscs", "dqscs", "hqscs", "dyscs", "ylgz", "xslist", "jssj", "xsoddeven", "pmlx"})
        ComboBox52.Location = New System.Drawing.Point(79, 211)
        ComboBox52.Name = "cmb出现依据"
        ComboBox52.Size = New System.Drawing.Size(48, 20)
        ComboBox52.TabIndex = 56
        Label451.AutoSize = True
        Label451.Location = New System.Drawing.Point(62, 215)
        Label451.Name = "Label451"
        Label451.Size = New System.Drawing.Size(17, 12)
        Label451.TabIndex = 55
        Label451.Text = "至"
        Me.GroupBox126.Controls.Add(Me.TabControl17)
        Me.GroupBox126.Location = New System.Drawing.Point(3, 53)
        Me.GroupBox126.Name = "GroupBox126"
        Me.GroupBox126.Size = New System.Drawing.Size(412, 404)
        Me.GroupBox126.TabIndex = 63
        Me.GroupBox126.TabStop = False
        Me.GroupBox126.Text = "过滤条件"
        '
        'TabControl17
        '
        Me.TabControl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl17.Location = New System.Drawing.Point(3, 17)
        Me.TabControl17.Name = "TabControl17"
        Me.TabControl17.SelectedIndex = 0
        Me.TabControl17.Size = New System.Drawing.Size(406, 384)
        Me.TabControl17.TabIndex = 0
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.ComboBox102)
        Me.TabPage14.Controls.Add(Me.CheckBox224)
        Me.TabPage14.Controls.Add(Me.Button460)
        Me.TabPage14.Controls.Add(Me.Button459)
        Me.TabPage14.Controls.Add(Me.Button267)
        Me.TabPage14.Controls.Add(Me.ComboBox71)
        Me.TabPage14.Controls.Add(Me.Button268)
        Me.TabPage14.Controls.Add(Me.Button269)
        Me.TabPage14.Controls.Add(Me.Button337)
        Me.TabPage14.Controls.Add(Me.Button392)
        Me.TabPage14.Controls.Add(Me.Button418)
        Me.TabPage14.Controls.Add(Me.GroupBox131)
        Me.TabPage14.Controls.Add(Me.GroupBox109)
        Me.TabPage14.Controls.Add(Me.GroupBox110)
        Me.TabPage14.Controls.Add(Me.GroupBox111)
        Me.TabPage14.Controls.Add(Me.GroupBox127)
        Me.TabPage14.Controls.Add(Me.GroupBox130)
        Me.TabPage14.Location = New System.Drawing.Point(4, 49)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(830, 492)
        Me.TabPage14.TabIndex = 0
        Me.TabPage14.Text = "特征规则"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'ComboBox102
        '
        Me.ComboBox102.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox102.FormattingEnabled = True
        Me.ComboBox102.Items.AddRange(New Object() {"粘贴到大底过滤", "粘贴到历史过滤", "粘贴到大底走势"})
        Me.ComboBox102.Location = New System.Drawing.Point(237, 440)
        Me.ComboBox102.Name = "cmb相同似不同"
        Me.ComboBox102.Size = New System.Drawing.Size(78, 20)
        Me.ComboBox102.TabIndex = 82
        '
        'CheckBox224
        '
        Me.CheckBox224.AutoSize = True
        Me.CheckBox224.Location = New System.Drawing.Point(321, 442)
        Me.CheckBox224.Name = "chk相似未出现号码等于特征"
        Me.CheckBox224.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox224.TabIndex = 81
        Me.CheckBox224.Text = "先清空"
        Me.CheckBox224.UseVisualStyleBackColor = True
        '
        'Button460
        '
        Me.Button460.Location = New System.Drawing.Point(108, 439)
        Me.Button460.Name = "btn更新间格分析"
        Me.Button460.Size = New System.Drawing.Size(75, 23)
        Me.Button460.TabIndex = 71
        Me.Button460.Text = "导出选中"
        Me.Button460.UseVisualStyleBackColor = True
        '
        'Button459
        '
        Me.Button459.Location = New System.Drawing.Point(183, 439)
        Me.Button459.Name = "btn刷新页面"
        Me.Button459.Size = New System.Drawing.Size(54, 23)
        Me.Button459.TabIndex = 70
        Me.Button459.Text = "发送选中"
        Me.Button459.UseVisualStyleBackColor = True
        '
        'Button267
        '
        Me.Button267.Location = New System.Drawing.Point(88, 464)
        Me.Button267.Name = "btn选中数个"
        Me.Button267.Size = New System.Drawing.Size(22, 23)
        Me.Button267.TabIndex = 69
        Me.Button267.Text = "+"
        Me.Button267.UseVisualStyleBackColor = True
        '
        'ComboBox71
        '
        Me.ComboBox71.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox71.FormattingEnabled = True
        Me.ComboBox71.Items.AddRange(New Object() {"号码个数 ", "和值", "同尾个数"})
        Me.ComboBox71.Location = New System.Drawing.Point(159, 465)
        Me.ComboBox71.Name = "cmb定长域选中数个"
        Me.ComboBox71.Size = New System.Drawing.Size(78, 20)
        Me.ComboBox71.TabIndex = 68
        '
        'Button268
        '
        Me.Button268.Location = New System.Drawing.Point(237, 464)
        Me.Button268.Name = "btn定长域替换"
        Me.Button268.Size = New System.Drawing.Size(75, 23)
        Me.Button268.TabIndex = 67
        Me.Button268.Text = "随机替换"
        Me.Button268.UseVisualStyleBackColor = True
        '
        'Button269
        '
        Me.Button269.Location = New System.Drawing.Point(43, 464)
        Me.Button269.Name = "btn定长域删除"
        Me.Button269.Size = New System.Drawing.Size(37, 23)
        Me.Button269.TabIndex = 66
        Me.Button269.Text = "删除"
        Me.Button269.UseVisualStyleBackColor = True
        '
        'Button337
        '
        Me.Button337.Location = New System.Drawing.Point(6, 464)
        Me.Button337.Name = "btn定长域增加"
        Me.Button337.Size = New System.Drawing.Size(37, 23)
        Me.Button337.TabIndex = 65
        Me.Button337.Text = "增加"
        Me.Button337.UseVisualStyleBackColor = True
        '
        'Button392
        '
        Me.Button392.Location = New System.Drawing.Point(110, 464)
        Me.Button392.Name = "btn定长域清空"
        Me.Button392.Size = New System.Drawing.Size(49, 23)
        Me.Button392.TabIndex = 64
        Me.Button392.Text = "全 清"
        Me.Button392.UseVisualStyleBackColor = True
        '
        'Button418
        '
        Me.Button418.Location = New System.Drawing.Point(6, 439)
        Me.Button418.Name = "btn开奖分析"
        Me.Button418.Size = New System.Drawing.Size(102, 23)
        Me.Button418.TabIndex = 63
        Me.Button418.Text = "选中定位码辅选码"
        Me.Button418.UseVisualStyleBackColor = True
        '
        'GroupBox131
        '
        Me.GroupBox131.Controls.Add(Me.Button400)
        Me.GroupBox131.Controls.Add(Me.Button398)
        Me.GroupBox131.Controls.Add(Me.dgv次数分类)
        Me.GroupBox131.Location = New System.Drawing.Point(423, 147)
        Me.GroupBox131.Name = "GroupBox131"
        Me.GroupBox131.Size = New System.Drawing.Size(403, 102)
        Me.GroupBox131.TabIndex = 34
        Me.GroupBox131.TabStop = False
        Me.GroupBox131.Text = "次数分类"
        '
        'Button400
        '
        Me.Button400.Location = New System.Drawing.Point(332, 17)
        Me.Button400.Name = "btn追加"
        Me.Button400.Size = New System.Drawing.Size(65, 23)
        Me.Button400.TabIndex = 22
        Me.Button400.Text = "追加"
        Me.Button400.UseVisualStyleBackColor = True
        '
        'Button398
        '
        Me.Button398.Location = New System.Drawing.Point(332, 64)
        Me.Button398.Name = "btn替换"
        Me.Button398.Size = New System.Drawing.Size(65, 32)
        Me.Button398.TabIndex = 21
        Me.Button398.Text = "替    换"
        Me.Button398.UseVisualStyleBackColor = True
        '
        'dgv次数分类
        '
        Me.dgv次数分类.AllowUserToAddRows = False
        Me.dgv次数分类.AllowUserToDeleteRows = False
        Me.dgv次数分类.AllowUserToResizeColumns = False
        Me.dgv次数分类.AllowUserToResizeRows = False
        Me.dgv次数分类.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle76.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle76.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle76.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle76.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle76.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle76.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv次数分类.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle76
        Me.dgv次数分类.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv次数分类.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.Column15, Me.Column14})
        Me.dgv次数分类.EnableHeadersVisualStyles = False
        Me.dgv次数分类.Location = New System.Drawing.Point(3, 17)
        Me.dgv次数分类.Name = "dgv次数分类"
        Me.dgv次数分类.RowHeadersVisible = False
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle77.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle77.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv次数分类.RowsDefaultCellStyle = DataGridViewCellStyle77
        Me.dgv次数分类.RowTemplate.Height = 18
        Me.dgv次数分类.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv次数分类.Size = New System.Drawing.Size(329, 79)
        Me.dgv次数分类.TabIndex = 12
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn80.HeaderText = "序号"
        Me.DataGridViewTextBoxColumn80.Name = "n分类省略号"
        Me.DataGridViewTextBoxColumn80.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn80.Width = 35
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn81.HeaderText = "次数分类"
        Me.DataGridViewTextBoxColumn81.Name = "n查询条件2"
        Me.DataGridViewTextBoxColumn81.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn81.Width = 59
        '
        'Column15
        '
        Me.Column15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column15.HeaderText = "特征"
        Me.Column15.Name = "n类型2"
        Me.Column15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column15.Width = 50
        '
        'Column14
        '
        Me.Column14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column14.HeaderText = "条件值"
        Me.Column14.Name = "t值2"
        Me.Column14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBox109
        '
        Me.GroupBox109.Controls.Add(Me.TextBox134)
        Me.GroupBox109.Location = New System.Drawing.Point(423, 422)
        Me.GroupBox109.Name = "GroupBox109"
        Me.GroupBox109.Size = New System.Drawing.Size(403, 66)
        Me.GroupBox109.TabIndex = 33
        Me.GroupBox109.TabStop = False
        Me.GroupBox109.Text = "追踪输出"
        '
        'TextBox134
        '
        Me.TextBox134.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox134.Location = New System.Drawing.Point(3, 17)
        Me.TextBox134.Multiline = True
        Me.TextBox134.Name = "txt追踪输出"
        Me.TextBox134.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox134.Size = New System.Drawing.Size(397, 46)
        Me.TextBox134.TabIndex = 0
        '
        'GroupBox110
        '
        Me.GroupBox110.Controls.Add(Me.Label452)
        Me.GroupBox110.Controls.Add(Me.Label453)
        Me.GroupBox110.Controls.Add(Me.NumericUpDown230)
        Me.GroupBox110.Controls.Add(Me.NumericUpDown238)
        Me.GroupBox110.Controls.Add(Me.Label528)
        Me.GroupBox110.Controls.Add(Me.Label529)
        Me.GroupBox110.Controls.Add(Me.NumericUpDown295)
        Me.GroupBox110.Controls.Add(Me.NumericUpDown296)
        Me.GroupBox110.Controls.Add(Me.Button399)
        Me.GroupBox110.Controls.Add(Me.ComboBox54)
        Me.GroupBox110.Controls.Add(Me.Label506)
        Me.GroupBox110.Controls.Add(Me.Button393)
        Me.GroupBox110.Controls.Add(Me.Button394)
        Me.GroupBox110.Controls.Add(Me.Button395)
        Me.GroupBox110.Controls.Add(Me.dgv过滤条件)
        Me.GroupBox110.Controls.Add(Me.Button396)
        Me.GroupBox110.Location = New System.Drawing.Point(423, 255)
        Me.GroupBox110.Name = "GroupBox110"
        Me.GroupBox110.Size = New System.Drawing.Size(403, 161)
        Me.GroupBox110.TabIndex = 27
        Me.GroupBox110.TabStop = False
        Me.GroupBox110.Text = "过滤条件"
        '
        'Label452
        '
        Me.Label452.AutoSize = True
        Me.Label452.Location = New System.Drawing.Point(157, 113)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(53, 12)
        Me.Label452.TabIndex = 109
        Me.Label452.Text = "辅选码 ="
        '
        'Label453
        '
        Me.Label453.AutoSize = True
        Me.Label453.Location = New System.Drawing.Point(247, 113)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(11, 12)
        Me.Label453.TabIndex = 106
        Me.Label453.Text = "-"
        '
        'NumericUpDown230
        '
        Me.NumericUpDown230.Location = New System.Drawing.Point(210, 109)
        Me.NumericUpDown230.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown230.Name = "num辅选码2"
        Me.NumericUpDown230.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown230.TabIndex = 107
        '
        'NumericUpDown238
        '
        Me.NumericUpDown238.Location = New System.Drawing.Point(258, 109)
        Me.NumericUpDown238.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown238.Name = "num辅选码3"
        Me.NumericUpDown238.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown238.TabIndex = 108
        Me.NumericUpDown238.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label528
        '
        Me.Label528.AutoSize = True
        Me.Label528.Location = New System.Drawing.Point(19, 113)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(53, 12)
        Me.Label528.TabIndex = 105
        Me.Label528.Text = "定位码 ="
        '
        'Label529
        '
        Me.Label529.AutoSize = True
        Me.Label529.Location = New System.Drawing.Point(109, 113)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(11, 12)
        Me.Label529.TabIndex = 102
        Me.Label529.Text = "-"
        '
        'NumericUpDown295
        '
        Me.NumericUpDown295.Location = New System.Drawing.Point(72, 109)
        Me.NumericUpDown295.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown295.Name = "num定位码1"
        Me.NumericUpDown295.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown295.TabIndex = 103
        '
        'NumericUpDown296
        '
        Me.NumericUpDown296.Location = New System.Drawing.Point(120, 109)
        Me.NumericUpDown296.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown296.Name = "num定位码2"
        Me.NumericUpDown296.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown296.TabIndex = 104
        Me.NumericUpDown296.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button399
        '
        Me.Button399.Location = New System.Drawing.Point(18, 132)
        Me.Button399.Name = "btn过滤条件增加"
        Me.Button399.Size = New System.Drawing.Size(37, 23)
        Me.Button399.TabIndex = 68
        Me.Button399.Text = "增加"
        Me.Button399.UseVisualStyleBackColor = True
        '
        'ComboBox54
        '
        Me.ComboBox54.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox54.FormattingEnabled = True
        Me.ComboBox54.Items.AddRange(New Object() {"xyscs", "ylscs", "dqscs", "hqscs", "选项4", "选项5", "选项6", "dyscs", "选项8", "选项9",
            "选项10", "选项11", "选项12", "ylgz", "xslist", "选项15", "选项16", "选项17", "jssj", "选项19",
            "选项20", "选项21", "选项22", "选项23", "选项24", "选项25", "选项26", "选项27", "xsoddeven", "选项29",
            "选项30", "选项31", "选项32", "选项33", "选项34", "选项35", "选项36", "选项37", "选项38", "选项39",
            "选项40", "选项41", "选项42", "pmlx", "选项44", "选项45", "选项46", "选项47", "选项48", "选项49",
            "选项50", "选项51", "选项52", "选项53", "选项54", "选项55", "选项56", "选项57", "选项58", "选项59",
            "选项60", "选项61", "选项62", "选项63", "选项64", "选项65", "选项66", "选项67", "选项68", "选项69",
            "选项70", "选项71", "选项72", "选项73", "选项74", "选项75", "选项76", "选项77", "选项78", "选项79",
            "选项80", "选项81", "选项82", "选项83", "选项84", "选项85", "选项86", "选项87", "选项88", "选项89",
            "选项90", "选项91", "选项92", "选项93", "选项94", "选项95", "选项96", "选项97", "选项98", "选项99",
            "选项100", "选项101", "选项102", "选项103", "选项104", "选项105", "选项106", "选项107", "选项108", "选项109",
            "选项110", "选项111", "选项112", "选项113", "选项114", "选项115", "选项116", "选项117", "选项118", "选项119",
            "选项120", "选项121", "选项122", "选项123", "选项124", "选项125"})
        Me.ComboBox54.Location = New System.Drawing.Point(72, 133)
        Me.ComboBox54.Name = "cmb过滤条件"
        Me.ComboBox54.Size = New System.Drawing.Size(59, 20)
        Me.ComboBox54.TabIndex = 67
        '
        'Label506
        '
        Me.Label506.AutoSize = True
        Me.Label506.Location = New System.Drawing.Point(55, 137)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(17, 12)
        Me.Label506.TabIndex = 66
        Me.Label506.Text = "值"
        '
        'Button393
        '
        Me.Button393.Location = New System.Drawing.Point(158, 132)
        Me.Button393.Name = "btn过滤条向下"
        Me.Button393.Size = New System.Drawing.Size(27, 23)
        Me.Button393.TabIndex = 27
        Me.Button393.Text = "↓"
        Me.Button393.UseVisualStyleBackColor = True
        '
        'Button394
        '
        Me.Button394.Location = New System.Drawing.Point(131, 132)
        Me.Button394.Name = "btn过滤条向上"
        Me.Button394.Size = New System.Drawing.Size(27, 23)
        Me.Button394.TabIndex = 26
        Me.Button394.Text = "↑"
        Me.Button394.UseVisualStyleBackColor = True
        '
        'Button395
        '
        Me.Button395.Location = New System.Drawing.Point(222, 132)
        Me.Button395.Name = "btn过滤条件全"
        Me.Button395.Size = New System.Drawing.Size(61, 23)
        Me.Button395.TabIndex = 25
        Me.Button395.Text = "全 部 清"
        Me.Button395.UseVisualStyleBackColor = True
        '
        'dgv过滤条件
        '
        Me.dgv过滤条件.AllowUserToAddRows = False
        Me.dgv过滤条件.AllowUserToDeleteRows = False
        Me.dgv过滤条件.AllowUserToResizeColumns = False
        Me.dgv过滤条件.AllowUserToResizeRows = False
        Me.dgv过滤条件.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle78.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle78.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle78.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle78.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle78.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle78.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle78.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv过滤条件.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle78
        Me.dgv过滤条件.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv过滤条件.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn72, Me.Column16, Me.DataGridViewTextBoxColumn73, Me.Column21, Me.DataGridViewCheckBoxColumn37})
        Me.dgv过滤条件.EnableHeadersVisualStyles = False
        Me.dgv过滤条件.Location = New System.Drawing.Point(3, 17)
        Me.dgv过滤条件.Name = "dgv过滤条件"
        Me.dgv过滤条件.RowHeadersVisible = False
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle79.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle79.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv过滤条件.RowsDefaultCellStyle = DataGridViewCellStyle79
        Me.dgv过滤条件.RowTemplate.Height = 18
        Me.dgv过滤条件.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv过滤条件.Size = New System.Drawing.Size(397, 86)
        Me.dgv过滤条件.TabIndex = 12
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn72.HeaderText = "序号"
        Me.DataGridViewTextBoxColumn72.Name = "n过滤分类"
        Me.DataGridViewTextBoxColumn72.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn72.Width = 35
        '
        'Column16
        '
        Me.Column16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column16.HeaderText = "特征"
        Me.Column16.Name = "条件值"
        Me.Column16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn73.HeaderText = "条件值"
        Me.DataGridViewTextBoxColumn73.Name = "条件值2"
        Me.DataGridViewTextBoxColumn73.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column21
        '
        Me.Column21.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column21.HeaderText = "%"
        Me.Column21.Name = "v权值"
        Me.Column21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column21.Width = 60
        '
        'DataGridViewCheckBoxColumn37
        '
        Me.DataGridViewCheckBoxColumn37.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewCheckBoxColumn37.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn37.HeaderText = "选中"
        Me.DataGridViewCheckBoxColumn37.Name = "b选中过滤条件"
        Me.DataGridViewCheckBoxColumn37.Width = 35
        '
        'Button396
        '
        Me.Button396.Location = New System.Drawing.Point(185, 132)
        Me.Button396.Name = "btn过滤条件删除"
        Me.Button396.Size = New System.Drawing.Size(37, 23)
        Me.Button396.TabIndex = 24
        Me.Button396.Text = "删除"
        Me.Button396.UseVisualStyleBackColor = True
        '
        'GroupBox111
        '
        Me.GroupBox111.Controls.Add(Me.CheckBox114)
        Me.GroupBox111.Controls.Add(Me.Label505)
        Me.GroupBox111.Controls.Add(Me.ComboBox53)
        Me.GroupBox111.Controls.Add(Me.Label454)
        Me.GroupBox111.Controls.Add(Me.NumericUpDown239)
        Me.GroupBox111.Controls.Add(Me.NumericUpDown240)
        Me.GroupBox111.Controls.Add(Me.Label455)
        Me.GroupBox111.Controls.Add(Me.Label456)
        Me.GroupBox111.Controls.Add(Me.Button397)
        Me.GroupBox111.Controls.Add(Me.CheckBox130)
        Me.GroupBox111.Controls.Add(Me.Label457)
        Me.GroupBox111.Controls.Add(Me.NumericUpDown241)
        Me.GroupBox111.Controls.Add(Me.NumericUpDown242)
        Me.GroupBox111.Controls.Add(Me.Label458)
        Me.GroupBox111.Controls.Add(Me.Label459)
        Me.GroupBox111.Location = New System.Drawing.Point(423, 55)
        Me.GroupBox111.Name = "GroupBox111"
        Me.GroupBox111.Size = New System.Drawing.Size(403, 86)
        Me.GroupBox111.TabIndex = 26
        Me.GroupBox111.TabStop = False
        Me.GroupBox111.Text = "相同似不同"
        '
        'CheckBox114
        '
        Me.CheckBox114.AutoSize = True
        Me.CheckBox114.Location = New System.Drawing.Point(151, 27)
        Me.CheckBox114.Name = "chk相同去相同号"
        Me.CheckBox114.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox114.TabIndex = 70
        Me.CheckBox114.Text = "去组"
        Me.CheckBox114.UseVisualStyleBackColor = True
        '
        'Label505
        '
        Me.Label505.AutoSize = True
        Me.Label505.Location = New System.Drawing.Point(5, 29)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(29, 12)
        Me.Label505.TabIndex = 29
        Me.Label505.Text = "元素"
        '
        'ComboBox53
        '
        Me.ComboBox53.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox53.FormattingEnabled = True
        Me.ComboBox53.Items.AddRange(New Object() {"两码合", "两码积", "两码差", "两码差0", "两码合不去重", "两码积不去重", "两码合差进位", "进位合差", "合差积", "012路", "定位012路"})
        Me.ComboBox53.Location = New System.Drawing.Point(38, 25)
        Me.ComboBox53.Name = "cmb相同相似不同"
        Me.ComboBox53.Size = New System.Drawing.Size(107, 20)
        Me.ComboBox53.TabIndex = 28
        '
        'Label454
        '
        Me.Label454.AutoSize = True
        Me.Label454.Location = New System.Drawing.Point(243, 58)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(17, 12)
        Me.Label454.TabIndex = 27
        Me.Label454.Text = "连"
        '
        'NumericUpDown239
        '
        Me.NumericUpDown239.Location = New System.Drawing.Point(214, 54)
        Me.NumericUpDown239.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown239.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown239.Name = "num相同连"
        Me.NumericUpDown239.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown239.TabIndex = 26
        Me.NumericUpDown239.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown240
        '
        Me.NumericUpDown240.Location = New System.Drawing.Point(174, 54)
        Me.NumericUpDown240.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
    End Sub
End Class
