Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart36()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()

        Me.GroupBox75.Controls.Add(Me.NumericUpDown147)
        Me.GroupBox75.Controls.Add(Me.Label301)
        Me.GroupBox75.Controls.Add(Me.Label302)
        Me.GroupBox75.Controls.Add(Me.Button304)
        Me.GroupBox75.Controls.Add(Me.CheckBox158)
        Me.GroupBox75.Controls.Add(Me.Label445)
        Me.GroupBox75.Controls.Add(Me.NumericUpDown259)
        Me.GroupBox75.Controls.Add(Me.NumericUpDown260)
        Me.GroupBox75.Controls.Add(Me.Label446)
        Me.GroupBox75.Controls.Add(Me.Label447)
        Me.GroupBox75.Location = New System.Drawing.Point(423, 55)
        Me.GroupBox75.Name = "GroupBox75"
        Me.GroupBox75.Size = New System.Drawing.Size(403, 53)
        Me.GroupBox75.TabIndex = 36
        Me.GroupBox75.TabStop = False
        Me.GroupBox75.Text = "矩阵选项组合(为0时蓝色号码不组合)"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Location = New System.Drawing.Point(243, 25)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(17, 12)
        Me.Label300.TabIndex = 27
        Me.Label300.Text = "(0)"
        '
        'NumericUpDown146
        '
        Me.NumericUpDown146.Location = New System.Drawing.Point(214, 21)
        Me.NumericUpDown146.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown146.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown146.Name = "NumericUpDown146"
        Me.NumericUpDown146.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown146.TabIndex = 26
        Me.NumericUpDown146.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown147
        '
        Me.NumericUpDown147.Location = New System.Drawing.Point(174, 21)
        Me.NumericUpDown147.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown147.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown147.Name = "NumericUpDown147"
        Me.NumericUpDown147.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown147.TabIndex = 25
        Me.NumericUpDown147.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Location = New System.Drawing.Point(203, 25)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(11, 12)
        Me.Label301.TabIndex = 24
        Me.Label301.Text = ","
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Location = New System.Drawing.Point(145, 25)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(29, 12)
        Me.Label302.TabIndex = 23
        Me.Label302.Text = "矩阵"
        '
        'Button304
        '
        Me.Button304.Location = New System.Drawing.Point(332, 20)
        Me.Button304.Name = "Button304"
        Me.Button304.Size = New System.Drawing.Size(65, 23)
        Me.Button304.TabIndex = 20
        Me.Button304.Text = "开始分析"
        Me.Button304.UseVisualStyleBackColor = True
        '
        'CheckBox158
        '
        Me.CheckBox158.AutoSize = True
        Me.CheckBox158.Location = New System.Drawing.Point(260, 23)
        Me.CheckBox158.Name = "CheckBox158"
        Me.CheckBox158.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox158.TabIndex = 22
        Me.CheckBox158.Text = "红球胆码"
        Me.CheckBox158.UseVisualStyleBackColor = True
        '
        'Label445
        '
        Me.Label445.AutoSize = True
        Me.Label445.Location = New System.Drawing.Point(104, 25)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(41, 12)
        Me.Label445.TabIndex = 16
        Me.Label445.Text = "红矩阵"
        '
        'NumericUpDown259
        '
        Me.NumericUpDown259.Location = New System.Drawing.Point(75, 21)
        Me.NumericUpDown259.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown259.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown259.Name = "NumericUpDown259"
        Me.NumericUpDown259.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown259.TabIndex = 15
        Me.NumericUpDown259.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown260
        '
        Me.NumericUpDown260.Location = New System.Drawing.Point(35, 21)
        Me.NumericUpDown260.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown260.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown260.Name = "NumericUpDown260"
        Me.NumericUpDown260.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown260.TabIndex = 14
        Me.NumericUpDown260.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label446
        '
        Me.Label446.AutoSize = True
        Me.Label446.Location = New System.Drawing.Point(64, 25)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(11, 12)
        Me.Label446.TabIndex = 13
        Me.Label446.Text = ","
        '
        'Label447
        '
        Me.Label447.AutoSize = True
        Me.Label447.Location = New System.Drawing.Point(6, 25)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(29, 12)
        Me.Label447.TabIndex = 12
        Me.Label447.Text = "矩阵"
        '
        'GroupBox118
        '
        Me.GroupBox118.Controls.Add(Me.CheckBox175)
        Me.GroupBox118.Controls.Add(Me.Label298)
        Me.GroupBox118.Controls.Add(Me.Label299)
        Me.GroupBox118.Controls.Add(Me.NumericUpDown148)
        Me.GroupBox118.Controls.Add(Me.Label303)
        Me.GroupBox118.Controls.Add(Me.Button305)
        Me.GroupBox118.Controls.Add(Me.Label304)
        Me.GroupBox118.Controls.Add(Me.Label305)
        Me.GroupBox118.Controls.Add(Me.Label306)
        Me.GroupBox118.Controls.Add(Me.Label307)
        Me.GroupBox118.Controls.Add(Me.NumericUpDown149)
        Me.GroupBox118.Controls.Add(Me.NumericUpDown150)
        Me.GroupBox118.Controls.Add(Me.Label308)
        Me.GroupBox118.Controls.Add(Me.NumericUpDown151)
        Me.GroupBox118.Controls.Add(Me.NumericUpDown152)
        Me.GroupBox118.Controls.Add(Me.NumericUpDown153)
        Me.GroupBox118.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox118.Name = "GroupBox118"
        Me.GroupBox118.Size = New System.Drawing.Size(821, 44)
        Me.GroupBox118.TabIndex = 35
        Me.GroupBox118.TabStop = False
        Me.GroupBox118.Text = "当日销售截止小于"
        '
        'CheckBox175
        '
        Me.CheckBox175.AutoSize = True
        Me.CheckBox175.Location = New System.Drawing.Point(667, 16)
        Me.CheckBox175.Name = "CheckBox175"
        Me.CheckBox175.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox175.TabIndex = 70
        Me.CheckBox175.Text = "结果排除"
        Me.CheckBox175.UseVisualStyleBackColor = True
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Location = New System.Drawing.Point(401, 18)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(17, 12)
        Me.Label298.TabIndex = 66
        Me.Label298.Text = "(0)"
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Location = New System.Drawing.Point(513, 18)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(17, 12)
        Me.Label299.TabIndex = 65
        Me.Label299.Text = "(5)"
        '
        'NumericUpDown148
        '
        Me.NumericUpDown148.Location = New System.Drawing.Point(484, 14)
        Me.NumericUpDown148.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown148.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown148.Name = "NumericUpDown148"
        Me.NumericUpDown148.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown148.TabIndex = 64
        Me.NumericUpDown148.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Location = New System.Drawing.Point(247, 18)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(11, 12)
        Me.Label303.TabIndex = 62
        Me.Label303.Text = ","
        '
        'Button305
        '
        Me.Button305.Location = New System.Drawing.Point(750, 13)
        Me.Button305.Name = "Button305"
        Me.Button305.Size = New System.Drawing.Size(65, 23)
        Me.Button305.TabIndex = 11
        Me.Button305.Text = "开始过滤"
        Me.Button305.UseVisualStyleBackColor = True
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Location = New System.Drawing.Point(113, 18)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(41, 12)
        Me.Label304.TabIndex = 63
        Me.Label304.Text = "蓝空差"
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Location = New System.Drawing.Point(7, 18)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(53, 12)
        Me.Label305.TabIndex = 58
        Me.Label305.Text = "设红球数"
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Location = New System.Drawing.Point(267, 18)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(77, 12)
        Me.Label306.TabIndex = 59
        Me.Label306.Text = "红球总和范围"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Location = New System.Drawing.Point(456, 18)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(17, 12)
        Me.Label307.TabIndex = 60
        Me.Label307.Text = "区"
        '
        'NumericUpDown149
        '
        Me.NumericUpDown149.Location = New System.Drawing.Point(418, 14)
        Me.NumericUpDown149.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown149.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown149.Name = "NumericUpDown149"
        Me.NumericUpDown149.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown149.TabIndex = 57
        Me.NumericUpDown149.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown150
        '
        Me.NumericUpDown150.Location = New System.Drawing.Point(344, 14)
        Me.NumericUpDown150.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown150.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown150.Name = "NumericUpDown150"
        Me.NumericUpDown150.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown150.TabIndex = 56
        Me.NumericUpDown150.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Location = New System.Drawing.Point(192, 18)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(17, 12)
        Me.Label308.TabIndex = 55
        Me.Label308.Text = "进"
        '
        'NumericUpDown151
        '
        Me.NumericUpDown151.Location = New System.Drawing.Point(209, 14)
        Me.NumericUpDown151.Name = "NumericUpDown151"
        Me.NumericUpDown151.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown151.TabIndex = 54
        Me.NumericUpDown151.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown152
        '
        Me.NumericUpDown152.Location = New System.Drawing.Point(154, 14)
        Me.NumericUpDown152.Name = "NumericUpDown152"
        Me.NumericUpDown152.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown152.TabIndex = 53
        Me.NumericUpDown152.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown153
        '
        Me.NumericUpDown153.Location = New System.Drawing.Point(60, 14)
        Me.NumericUpDown153.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.NumericUpDown153.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown153.Name = "NumericUpDown153"
        Me.NumericUpDown153.Size = New System.Drawing.Size(47, 21)
        Me.NumericUpDown153.TabIndex = 52
        Me.NumericUpDown153.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox73
        '
        Me.GroupBox73.Controls.Add(Me.TextBox124)
        Me.GroupBox73.Location = New System.Drawing.Point(423, 369)
        Me.GroupBox73.Name = "GroupBox73"
        Me.GroupBox73.Size = New System.Drawing.Size(403, 119)
        Me.GroupBox73.TabIndex = 33
        Me.GroupBox73.TabStop = False
        Me.GroupBox73.Text = "过滤结果(0)"
        '
        'TextBox124
        '
        Me.TextBox124.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox124.Location = New System.Drawing.Point(3, 17)
        Me.TextBox124.Multiline = True
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox124.Size = New System.Drawing.Size(397, 99)
        Me.TextBox124.TabIndex = 0
        '
        'GroupBox74
        '
        Me.GroupBox74.Controls.Add(Me.Label309)
        Me.GroupBox74.Controls.Add(Me.Button303)
        Me.GroupBox74.Controls.Add(Me.Button358)
        Me.GroupBox74.Controls.Add(Me.Button359)
        Me.GroupBox74.Controls.Add(Me.Button390)
        Me.GroupBox74.Controls.Add(Me.Label495)
        Me.GroupBox74.Controls.Add(Me.NumericUpDown144)
        Me.GroupBox74.Controls.Add(Me.NumericUpDown145)
        Me.GroupBox74.Controls.Add(Me.DataGridView7)
        Me.GroupBox74.Location = New System.Drawing.Point(423, 121)
        Me.GroupBox74.Name = "GroupBox74"
        Me.GroupBox74.Size = New System.Drawing.Size(403, 242)
        Me.GroupBox74.TabIndex = 27
        Me.GroupBox74.TabStop = False
        Me.GroupBox74.Text = "过滤条件(关闭)"
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Location = New System.Drawing.Point(181, 215)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(29, 12)
        Me.Label309.TabIndex = 36
        Me.Label309.Text = "显示"
        '
        'Button303
        '
        Me.Button303.Location = New System.Drawing.Point(154, 210)
        Me.Button303.Name = "Button303"
        Me.Button303.Size = New System.Drawing.Size(27, 23)
        Me.Button303.TabIndex = 35
        Me.Button303.Text = "下"
        Me.Button303.UseVisualStyleBackColor = True
        '
        'Button358
        '
        Me.Button358.Location = New System.Drawing.Point(127, 210)
        Me.Button358.Name = "Button358"
        Me.Button358.Size = New System.Drawing.Size(27, 23)
        Me.Button358.TabIndex = 34
        Me.Button358.Text = "上"
        Me.Button358.UseVisualStyleBackColor = True
        '
        'Button359
        '
        Me.Button359.Location = New System.Drawing.Point(332, 210)
        Me.Button359.Name = "Button359"
        Me.Button359.Size = New System.Drawing.Size(61, 23)
        Me.Button359.TabIndex = 33
        Me.Button359.Text = "删除条件"
        Me.Button359.UseVisualStyleBackColor = True
        '
        'Button390
        '
        Me.Button390.Location = New System.Drawing.Point(295, 210)
        Me.Button390.Name = "Button390"
        Me.Button390.Size = New System.Drawing.Size(37, 23)
        Me.Button390.TabIndex = 32
        Me.Button390.Text = "过滤条件(关闭)"
        Me.Button390.UseVisualStyleBackColor = True
        '
        'Label495
        '
        Me.Label495.AutoSize = True
        Me.Label495.Location = New System.Drawing.Point(247, 215)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(11, 12)
        Me.Label495.TabIndex = 29
        Me.Label495.Text = ","
        '
        'NumericUpDown144
        '
        Me.NumericUpDown144.Location = New System.Drawing.Point(210, 211)
        Me.NumericUpDown144.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown144.Name = "NumericUpDown144"
        Me.NumericUpDown144.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown144.TabIndex = 30
        Me.NumericUpDown144.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown145
        '
        Me.NumericUpDown145.Location = New System.Drawing.Point(258, 211)
        Me.NumericUpDown145.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown145.Name = "NumericUpDown145"
        Me.NumericUpDown145.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown145.TabIndex = 31
        Me.NumericUpDown145.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DataGridView7
        '
        Me.DataGridView7.AllowUserToAddRows = False
        Me.DataGridView7.AllowUserToDeleteRows = False
        Me.DataGridView7.AllowUserToResizeColumns = False
        Me.DataGridView7.AllowUserToResizeRows = False
        Me.DataGridView7.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle58.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle58.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle58.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle58.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView7.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle58
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewCheckBoxColumn28})
        Me.DataGridView7.EnableHeadersVisualStyles = False
        Me.DataGridView7.Location = New System.Drawing.Point(3, 17)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.RowHeadersVisible = False
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle59.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView7.RowsDefaultCellStyle = DataGridViewCellStyle59
        Me.DataGridView7.RowTemplate.Height = 18
        Me.DataGridView7.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView7.Size = New System.Drawing.Size(397, 187)
        Me.DataGridView7.TabIndex = 12
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn53.HeaderText = "序号"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn53.Width = 35
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn54.HeaderText = "值"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn28
        '
        Me.DataGridViewCheckBoxColumn28.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewCheckBoxColumn28.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn28.HeaderText = "显示"
        Me.DataGridViewCheckBoxColumn28.Name = "DataGridViewCheckBoxColumn28"
        Me.DataGridViewCheckBoxColumn28.Width = 35
        '
        'GroupBox76
        '
        Me.GroupBox76.Controls.Add(Me.TabControl10)
        Me.GroupBox76.Location = New System.Drawing.Point(5, 55)
        Me.GroupBox76.Name = "GroupBox76"
        Me.GroupBox76.Size = New System.Drawing.Size(412, 404)
        Me.GroupBox76.TabIndex = 25
        Me.GroupBox76.TabStop = False
        Me.GroupBox76.Text = "卡值模板选择(双击栏目可以改值)"
        '
        'TabControl10
        '
        Me.TabControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl10.Location = New System.Drawing.Point(3, 17)
        Me.TabControl10.Name = "TabControl10"
        Me.TabControl10.SelectedIndex = 0
        Me.TabControl10.Size = New System.Drawing.Size(406, 384)
        Me.TabControl10.TabIndex = 0
        '
        'Button409
        '
        Me.Button409.Location = New System.Drawing.Point(81, 462)
        Me.Button409.Name = "Button409"
        Me.Button409.Size = New System.Drawing.Size(86, 23)
        Me.Button409.TabIndex = 37
        Me.Button409.Text = "读取选择的号"
        Me.Button409.UseVisualStyleBackColor = True
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.Button235)
        Me.TabPage16.Controls.Add(Me.ComboBox63)
        Me.TabPage16.Controls.Add(Me.Button236)
        Me.TabPage16.Controls.Add(Me.Button237)
        Me.TabPage16.Controls.Add(Me.Button238)
        Me.TabPage16.Controls.Add(Me.Button306)
        Me.TabPage16.Controls.Add(Me.GroupBox79)
        Me.TabPage16.Controls.Add(Me.GroupBox78)
        Me.TabPage16.Controls.Add(Me.GroupBox119)
        Me.TabPage16.Controls.Add(Me.GroupBox77)
        Me.TabPage16.Controls.Add(Me.GroupBox80)
        Me.TabPage16.Controls.Add(Me.Button410)
        Me.TabPage16.Location = New System.Drawing.Point(4, 49)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(830, 492)
        Me.TabPage16.TabIndex = 2
        Me.TabPage16.Text = "红球分析"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'Button235
        '
        Me.Button235.Location = New System.Drawing.Point(168, 463)
        Me.Button235.Name = "Button235"
        Me.Button235.Size = New System.Drawing.Size(22, 23)
        Me.Button235.TabIndex = 59
        Me.Button235.Text = "▲"
        Me.Button235.UseVisualStyleBackColor = True
        '
        'ComboBox63
        '
        Me.ComboBox63.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox63.FormattingEnabled = True
        Me.ComboBox63.Items.AddRange(New Object() {"下标", "号码", "成员"})
        Me.ComboBox63.Location = New System.Drawing.Point(248, 464)
        Me.ComboBox63.Name = "ComboBox63"
        Me.ComboBox63.Size = New System.Drawing.Size(78, 20)
        Me.ComboBox63.TabIndex = 58
        '
        'Button236
        '
        Me.Button236.Location = New System.Drawing.Point(326, 463)
        Me.Button236.Name = "Button236"
        Me.Button236.Size = New System.Drawing.Size(86, 23)
        Me.Button236.TabIndex = 57
        Me.Button236.Text = "过滤计划组"
        Me.Button236.UseVisualStyleBackColor = True
        '
        'Button237
        '
        Me.Button237.Location = New System.Drawing.Point(44, 463)
        Me.Button237.Name = "Button237"
        Me.Button237.Size = New System.Drawing.Size(38, 23)
        Me.Button237.TabIndex = 56
        Me.Button237.Text = "全选"
        Me.Button237.UseVisualStyleBackColor = True
        '
        'Button238
        '
        Me.Button238.Location = New System.Drawing.Point(6, 463)
        Me.Button238.Name = "Button238"
        Me.Button238.Size = New System.Drawing.Size(38, 23)
        Me.Button238.TabIndex = 55
        Me.Button238.Text = "撤销"
        Me.Button238.UseVisualStyleBackColor = True
        '
        'Button306
        '
        Me.Button306.Location = New System.Drawing.Point(190, 463)
        Me.Button306.Name = "Button306"
        Me.Button306.Size = New System.Drawing.Size(58, 23)
        Me.Button306.TabIndex = 54
        Me.Button306.Text = "选择号"
        Me.Button306.UseVisualStyleBackColor = True
        '
        'GroupBox79
        '
        Me.GroupBox79.Controls.Add(Me.Label322)
        Me.GroupBox79.Controls.Add(Me.Label323)
        Me.GroupBox79.Controls.Add(Me.NumericUpDown110)
        Me.GroupBox79.Controls.Add(Me.NumericUpDown111)
        Me.GroupBox79.Controls.Add(Me.DataGridView8)
        Me.GroupBox79.Controls.Add(Me.Label496)
        Me.GroupBox79.Controls.Add(Me.Button307)
        Me.GroupBox79.Controls.Add(Me.Button308)
        Me.GroupBox79.Controls.Add(Me.Button360)
        Me.GroupBox79.Controls.Add(Me.Button361)
        Me.GroupBox79.Controls.Add(Me.Button384)
        Me.GroupBox79.Controls.Add(Me.Label514)
        Me.GroupBox79.Controls.Add(Me.NumericUpDown281)
        Me.GroupBox79.Controls.Add(Me.NumericUpDown282)
        Me.GroupBox79.Controls.Add(Me.ComboBox41)
        Me.GroupBox79.Controls.Add(Me.Label515)
        Me.GroupBox79.Location = New System.Drawing.Point(423, 121)
        Me.GroupBox79.Name = "GroupBox79"
        Me.GroupBox79.Size = New System.Drawing.Size(403, 242)
        Me.GroupBox79.TabIndex = 52
        Me.GroupBox79.TabStop = False
        Me.GroupBox79.Text = "过滤条件(关闭)"
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Location = New System.Drawing.Point(160, 189)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(53, 12)
        Me.Label322.TabIndex = 93
        Me.Label322.Text = "一转顺差"
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Location = New System.Drawing.Point(250, 189)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(11, 12)
        Me.Label323.TabIndex = 90
        Me.Label323.Text = ","
        '
        'NumericUpDown110
        '
        Me.NumericUpDown110.Location = New System.Drawing.Point(213, 185)
        Me.NumericUpDown110.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown110.Name = "NumericUpDown110"
        Me.NumericUpDown110.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown110.TabIndex = 91
        '
        'NumericUpDown111
        '
        Me.NumericUpDown111.Location = New System.Drawing.Point(261, 185)
        Me.NumericUpDown111.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown111.Name = "NumericUpDown111"
        Me.NumericUpDown111.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown111.TabIndex = 92
        Me.NumericUpDown111.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DataGridView8
        '
        Me.DataGridView8.AllowUserToAddRows = False
        Me.DataGridView8.AllowUserToDeleteRows = False
        Me.DataGridView8.AllowUserToResizeColumns = False
        Me.DataGridView8.AllowUserToResizeRows = False
        Me.DataGridView8.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle68.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle68.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle68.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle68.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle68.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle68.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView8.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle68
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn84, Me.DataGridViewCheckBoxColumn29})
        Me.DataGridView8.EnableHeadersVisualStyles = False
        Me.DataGridView8.Location = New System.Drawing.Point(3, 17)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.RowHeadersVisible = False
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle69.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle69.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView8.RowsDefaultCellStyle = DataGridViewCellStyle69
        Me.DataGridView8.RowTemplate.Height = 18
        Me.DataGridView8.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView8.Size = New System.Drawing.Size(397, 161)
        Me.DataGridView8.TabIndex = 89
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn55.HeaderText = "序号"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn55.Width = 35
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn56.HeaderText = "值"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn84.HeaderText = "扩展值"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn84.Width = 60
        '
        'DataGridViewCheckBoxColumn29
        '
        Me.DataGridViewCheckBoxColumn29.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewCheckBoxColumn29.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn29.HeaderText = "显示"
        Me.DataGridViewCheckBoxColumn29.Name = "DataGridViewCheckBoxColumn29"
        Me.DataGridViewCheckBoxColumn29.Width = 35
        '
        'Label496
        '
        Me.Label496.AutoSize = True
        Me.Label496.Location = New System.Drawing.Point(22, 189)
        Me.Label496.Name = "Label496"
    End Sub

End Class
