Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart42()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'NumericUpDown199
        '
        Me.NumericUpDown199.Location = New System.Drawing.Point(60, 14)
        Me.NumericUpDown199.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.NumericUpDown199.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown199.Name = "NumericUpDown199"
        Me.NumericUpDown199.Size = New System.Drawing.Size(47, 21)
        Me.NumericUpDown199.TabIndex = 52
        Me.NumericUpDown199.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox93
        '
        Me.GroupBox93.Controls.Add(Me.TextBox129)
        Me.GroupBox93.Location = New System.Drawing.Point(421, 368)
        Me.GroupBox93.Name = "GroupBox93"
        Me.GroupBox93.Size = New System.Drawing.Size(403, 119)
        Me.GroupBox93.TabIndex = 53
        Me.GroupBox93.TabStop = False
        Me.GroupBox93.Text = "运行日志"
        '
        'TextBox129
        '
        Me.TextBox129.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox129.Location = New System.Drawing.Point(3, 17)
        Me.TextBox129.Multiline = True
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox129.Size = New System.Drawing.Size(397, 99)
        Me.TextBox129.TabIndex = 0
        '
        'GroupBox96
        '
        Me.GroupBox96.Controls.Add(Me.TabControl15)
        Me.GroupBox96.Location = New System.Drawing.Point(3, 54)
        Me.GroupBox96.Name = "GroupBox96"
        Me.GroupBox96.Size = New System.Drawing.Size(412, 404)
        Me.GroupBox96.TabIndex = 45
        Me.GroupBox96.TabStop = False
        Me.GroupBox96.Text = "投注点列表"
        '
        'TabControl15
        '
        Me.TabControl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl15.Location = New System.Drawing.Point(3, 17)
        Me.TabControl15.Name = "TabControl15"
        Me.TabControl15.SelectedIndex = 0
        Me.TabControl15.Size = New System.Drawing.Size(406, 384)
        Me.TabControl15.TabIndex = 0
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.Button255)
        Me.TabPage21.Controls.Add(Me.ComboBox68)
        Me.TabPage21.Controls.Add(Me.Button256)
        Me.TabPage21.Controls.Add(Me.Button257)
        Me.TabPage21.Controls.Add(Me.Button331)
        Me.TabPage21.Controls.Add(Me.Button332)
        Me.TabPage21.Controls.Add(Me.Button415)
        Me.TabPage21.Controls.Add(Me.GroupBox98)
        Me.TabPage21.Controls.Add(Me.GroupBox97)
        Me.TabPage21.Controls.Add(Me.GroupBox99)
        Me.TabPage21.Controls.Add(Me.GroupBox124)
        Me.TabPage21.Controls.Add(Me.GroupBox100)
        Me.TabPage21.Location = New System.Drawing.Point(4, 49)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Size = New System.Drawing.Size(830, 492)
        Me.TabPage21.TabIndex = 7
        Me.TabPage21.Text = "时间重庆"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'Button255
        '
        Me.Button255.Location = New System.Drawing.Point(168, 460)
        Me.Button255.Name = "Button255"
        Me.Button255.Size = New System.Drawing.Size(22, 23)
        Me.Button255.TabIndex = 70
        Me.Button255.Text = "..."
        Me.Button255.UseVisualStyleBackColor = True
        '
        'ComboBox68
        '
        Me.ComboBox68.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox68.FormattingEnabled = True
        Me.ComboBox68.Items.AddRange(New Object() {"非盈即亏", "追盈补亏", "盈转亏追"})
        Me.ComboBox68.Location = New System.Drawing.Point(248, 461)
        Me.ComboBox68.Name = "ComboBox68"
        Me.ComboBox68.Size = New System.Drawing.Size(78, 20)
        Me.ComboBox68.TabIndex = 69
        '
        'Button256
        '
        Me.Button256.Location = New System.Drawing.Point(326, 460)
        Me.Button256.Name = "Button256"
        Me.Button256.Size = New System.Drawing.Size(86, 23)
        Me.Button256.TabIndex = 68
        Me.Button256.Text = "保存设置"
        Me.Button256.UseVisualStyleBackColor = True
        '
        'Button257
        '
        Me.Button257.Location = New System.Drawing.Point(44, 460)
        Me.Button257.Name = "Button257"
        Me.Button257.Size = New System.Drawing.Size(38, 23)
        Me.Button257.TabIndex = 67
        Me.Button257.Text = "清空"
        Me.Button257.UseVisualStyleBackColor = True
        '
        'Button331
        '
        Me.Button331.Location = New System.Drawing.Point(6, 460)
        Me.Button331.Name = "Button331"
        Me.Button331.Size = New System.Drawing.Size(38, 23)
        Me.Button331.TabIndex = 66
        Me.Button331.Text = "读入"
        Me.Button331.UseVisualStyleBackColor = True
        '
        'Button332
        '
        Me.Button332.Location = New System.Drawing.Point(190, 460)
        Me.Button332.Name = "Button332"
        Me.Button332.Size = New System.Drawing.Size(58, 23)
        Me.Button332.TabIndex = 65
        Me.Button332.Text = "软件锁"
        Me.Button332.UseVisualStyleBackColor = True
        '
        'Button415
        '
        Me.Button415.Location = New System.Drawing.Point(82, 460)
        Me.Button415.Name = "Button415"
        Me.Button415.Size = New System.Drawing.Size(86, 23)
        Me.Button415.TabIndex = 64
        Me.Button415.Text = "删除已停投注"
        Me.Button415.UseVisualStyleBackColor = True
        '
        'GroupBox98
        '
        Me.GroupBox98.Controls.Add(Me.Label382)
        Me.GroupBox98.Controls.Add(Me.NumericUpDown202)
        Me.GroupBox98.Controls.Add(Me.NumericUpDown203)
        Me.GroupBox98.Controls.Add(Me.Label383)
        Me.GroupBox98.Controls.Add(Me.Label384)
        Me.GroupBox98.Controls.Add(Me.Button335)
        Me.GroupBox98.Controls.Add(Me.CheckBox164)
        Me.GroupBox98.Controls.Add(Me.Label476)
        Me.GroupBox98.Controls.Add(Me.NumericUpDown271)
        Me.GroupBox98.Controls.Add(Me.NumericUpDown272)
        Me.GroupBox98.Controls.Add(Me.Label477)
        Me.GroupBox98.Controls.Add(Me.Label478)
        Me.GroupBox98.Location = New System.Drawing.Point(421, 53)
        Me.GroupBox98.Name = "GroupBox98"
        Me.GroupBox98.Size = New System.Drawing.Size(403, 53)
        Me.GroupBox98.TabIndex = 63
        Me.GroupBox98.TabStop = False
        Me.GroupBox98.Text = "投注组"
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Location = New System.Drawing.Point(243, 25)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(17, 12)
        Me.Label382.TabIndex = 27
        Me.Label382.Text = "组"
        '
        'NumericUpDown202
        '
        Me.NumericUpDown202.Location = New System.Drawing.Point(214, 21)
        Me.NumericUpDown202.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown202.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown202.Name = "NumericUpDown202"
        Me.NumericUpDown202.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown202.TabIndex = 26
        Me.NumericUpDown202.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown203
        '
        Me.NumericUpDown203.Location = New System.Drawing.Point(174, 21)
        Me.NumericUpDown203.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown203.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown203.Name = "NumericUpDown203"
        Me.NumericUpDown203.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown203.TabIndex = 25
        Me.NumericUpDown203.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Location = New System.Drawing.Point(203, 25)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(11, 12)
        Me.Label383.TabIndex = 24
        Me.Label383.Text = "-"
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Location = New System.Drawing.Point(145, 25)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(29, 12)
        Me.Label384.TabIndex = 23
        Me.Label384.Text = "监盘"
        '
        'Button335
        '
        Me.Button335.Location = New System.Drawing.Point(332, 20)
        Me.Button335.Name = "Button335"
        Me.Button335.Size = New System.Drawing.Size(65, 23)
        Me.Button335.TabIndex = 20
        Me.Button335.Text = "保存组参"
        Me.Button335.UseVisualStyleBackColor = True
        '
        'CheckBox164
        '
        Me.CheckBox164.AutoSize = True
        Me.CheckBox164.Location = New System.Drawing.Point(260, 23)
        Me.CheckBox164.Name = "CheckBox164"
        Me.CheckBox164.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox164.TabIndex = 22
        Me.CheckBox164.Text = "组合成员"
        Me.CheckBox164.UseVisualStyleBackColor = True
        '
        'Label476
        '
        Me.Label476.AutoSize = True
        Me.Label476.Location = New System.Drawing.Point(104, 25)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(41, 12)
        Me.Label476.TabIndex = 16
        Me.Label476.Text = "查看第"
        '
        'NumericUpDown271
        '
        Me.NumericUpDown271.Location = New System.Drawing.Point(75, 21)
        Me.NumericUpDown271.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown271.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown271.Name = "NumericUpDown271"
        Me.NumericUpDown271.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown271.TabIndex = 15
        Me.NumericUpDown271.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown272
        '
        Me.NumericUpDown272.Location = New System.Drawing.Point(35, 21)
        Me.NumericUpDown272.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown272.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown272.Name = "NumericUpDown272"
        Me.NumericUpDown272.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown272.TabIndex = 14
        Me.NumericUpDown272.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label477
        '
        Me.Label477.AutoSize = True
        Me.Label477.Location = New System.Drawing.Point(64, 25)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(11, 12)
        Me.Label477.TabIndex = 13
        Me.Label477.Text = "-"
        '
        'Label478
        '
        Me.Label478.AutoSize = True
        Me.Label478.Location = New System.Drawing.Point(6, 25)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(29, 12)
        Me.Label478.TabIndex = 12
        Me.Label478.Text = "投注"
        '
        'GroupBox97
        '
        Me.GroupBox97.Controls.Add(Me.TextBox130)
        Me.GroupBox97.Location = New System.Drawing.Point(421, 367)
        Me.GroupBox97.Name = "GroupBox97"
        Me.GroupBox97.Size = New System.Drawing.Size(403, 119)
        Me.GroupBox97.TabIndex = 62
        Me.GroupBox97.TabStop = False
        Me.GroupBox97.Text = "运行日志"
        '
        'TextBox130
        '
        Me.TextBox130.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox130.Location = New System.Drawing.Point(3, 17)
        Me.TextBox130.Multiline = True
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox130.Size = New System.Drawing.Size(397, 99)
        Me.TextBox130.TabIndex = 0
        '
        'GroupBox99
        '
        Me.GroupBox99.Controls.Add(Me.Label380)
        Me.GroupBox99.Controls.Add(Me.Button333)
        Me.GroupBox99.Controls.Add(Me.Button334)
        Me.GroupBox99.Controls.Add(Me.Button370)
        Me.GroupBox99.Controls.Add(Me.Button371)
        Me.GroupBox99.Controls.Add(Me.Button388)
        Me.GroupBox99.Controls.Add(Me.Label381)
        Me.GroupBox99.Controls.Add(Me.NumericUpDown200)
        Me.GroupBox99.Controls.Add(Me.NumericUpDown201)
        Me.GroupBox99.Controls.Add(Me.ComboBox51)
        Me.GroupBox99.Controls.Add(Me.Label500)
        Me.GroupBox99.Controls.Add(Me.DataGridView13)
        Me.GroupBox99.Location = New System.Drawing.Point(421, 119)
        Me.GroupBox99.Name = "GroupBox99"
        Me.GroupBox99.Size = New System.Drawing.Size(403, 242)
        Me.GroupBox99.TabIndex = 56
        Me.GroupBox99.TabStop = False
        Me.GroupBox99.Text = "投注点"
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Location = New System.Drawing.Point(181, 215)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(29, 12)
        Me.Label380.TabIndex = 77
        Me.Label380.Text = "打码"
        '
        'Button333
        '
        Me.Button333.Location = New System.Drawing.Point(22, 210)
        Me.Button333.Name = "Button333"
        Me.Button333.Size = New System.Drawing.Size(40, 23)
        Me.Button333.TabIndex = 76
        Me.Button333.Text = "添加"
        Me.Button333.UseVisualStyleBackColor = True
        '
        'Button334
        '
        Me.Button334.Location = New System.Drawing.Point(154, 210)
        Me.Button334.Name = "Button334"
        Me.Button334.Size = New System.Drawing.Size(27, 23)
        Me.Button334.TabIndex = 75
        Me.Button334.Text = "清"
        Me.Button334.UseVisualStyleBackColor = True
        '
        'Button370
        '
        Me.Button370.Location = New System.Drawing.Point(127, 210)
        Me.Button370.Name = "Button370"
        Me.Button370.Size = New System.Drawing.Size(27, 23)
        Me.Button370.TabIndex = 74
        Me.Button370.Text = "改"
        Me.Button370.UseVisualStyleBackColor = True
        '
        'Button371
        '
        Me.Button371.Location = New System.Drawing.Point(332, 210)
        Me.Button371.Name = "Button371"
        Me.Button371.Size = New System.Drawing.Size(61, 23)
        Me.Button371.TabIndex = 73
        Me.Button371.Text = "倒码器"
        Me.Button371.UseVisualStyleBackColor = True
        '
        'Button388
        '
        Me.Button388.Location = New System.Drawing.Point(295, 210)
        Me.Button388.Name = "Button388"
        Me.Button388.Size = New System.Drawing.Size(37, 23)
        Me.Button388.TabIndex = 72
        Me.Button388.Text = "删除"
        Me.Button388.UseVisualStyleBackColor = True
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Location = New System.Drawing.Point(247, 215)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(11, 12)
        Me.Label381.TabIndex = 69
        Me.Label381.Text = "-"
        '
        'NumericUpDown200
        '
        Me.NumericUpDown200.Location = New System.Drawing.Point(210, 211)
        Me.NumericUpDown200.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown200.Name = "NumericUpDown200"
        Me.NumericUpDown200.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown200.TabIndex = 70
        '
        'NumericUpDown201
        '
        Me.NumericUpDown201.Location = New System.Drawing.Point(258, 211)
        Me.NumericUpDown201.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown201.Name = "NumericUpDown201"
        Me.NumericUpDown201.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown201.TabIndex = 71
        Me.NumericUpDown201.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBox51
        '
        Me.ComboBox51.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox51.FormattingEnabled = True
        Me.ComboBox51.Items.AddRange(New Object() {"请选", "龙", "虎", "和", "龙单", "龙双", "龙大", "龙小", "虎单", "虎双", "虎大", "虎小", "任意围", "固定围"})
        Me.ComboBox51.Location = New System.Drawing.Point(79, 211)
        Me.ComboBox51.Name = "ComboBox51"
        Me.ComboBox51.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox51.TabIndex = 68
        '
        'Label500
        '
        Me.Label500.AutoSize = True
        Me.Label500.Location = New System.Drawing.Point(62, 215)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(17, 12)
        Me.Label500.TabIndex = 67
        Me.Label500.Text = "定"
        '
        'DataGridView13
        '
        Me.DataGridView13.AllowUserToAddRows = False
        Me.DataGridView13.AllowUserToDeleteRows = False
        Me.DataGridView13.AllowUserToResizeColumns = False
        Me.DataGridView13.AllowUserToResizeRows = False
        Me.DataGridView13.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView13.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView13.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView13.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn77, Me.DataGridViewCheckBoxColumn34})
        Me.DataGridView13.EnableHeadersVisualStyles = False
        Me.DataGridView13.Location = New System.Drawing.Point(3, 17)
        Me.DataGridView13.Name = "DataGridView13"
        Me.DataGridView13.RowHeadersVisible = False
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView13.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView13.RowTemplate.Height = 18
        Me.DataGridView13.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView13.Size = New System.Drawing.Size(397, 187)
        Me.DataGridView13.TabIndex = 66
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn65.HeaderText = "号"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn65.Width = 35
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn66.HeaderText = "投注点"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn77.HeaderText = "打码"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn77.Width = 60
        '
        'DataGridViewCheckBoxColumn34
        '
        Me.DataGridViewCheckBoxColumn34.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewCheckBoxColumn34.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn34.HeaderText = "启用"
        Me.DataGridViewCheckBoxColumn34.Name = "DataGridViewCheckBoxColumn34"
        Me.DataGridViewCheckBoxColumn34.Width = 35
        '
        'GroupBox124
        '
        Me.GroupBox124.Controls.Add(Me.TabControl16)
        Me.GroupBox124.Location = New System.Drawing.Point(3, 53)
        Me.GroupBox124.Name = "GroupBox124"
        Me.GroupBox124.Size = New System.Drawing.Size(412, 404)
        Me.GroupBox124.TabIndex = 54
        Me.GroupBox124.TabStop = False
        Me.GroupBox124.Text = "投注点列表"
        '
        'TabControl16
        '
        Me.TabControl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl16.Location = New System.Drawing.Point(3, 17)
        Me.TabControl16.Name = "TabControl16"
        Me.TabControl16.SelectedIndex = 0
        Me.TabControl16.Size = New System.Drawing.Size(406, 384)
        Me.TabControl16.TabIndex = 0
        '
        'GroupBox100
        '
        Me.GroupBox100.Controls.Add(Me.CheckBox186)
        Me.GroupBox100.Controls.Add(Me.Label385)
        Me.GroupBox100.Controls.Add(Me.Label386)
        Me.GroupBox100.Controls.Add(Me.Label387)
        Me.GroupBox100.Controls.Add(Me.Label397)
        Me.GroupBox100.Controls.Add(Me.Label398)
        Me.GroupBox100.Controls.Add(Me.Label399)
        Me.GroupBox100.Controls.Add(Me.NumericUpDown207)
        Me.GroupBox100.Controls.Add(Me.NumericUpDown208)
        Me.GroupBox100.Controls.Add(Me.Label400)
        Me.GroupBox100.Controls.Add(Me.NumericUpDown209)
        Me.GroupBox100.Controls.Add(Me.NumericUpDown210)
        Me.GroupBox100.Controls.Add(Me.NumericUpDown211)
        Me.GroupBox100.Controls.Add(Me.NumericUpDown213)
        Me.GroupBox100.Controls.Add(Me.Label416)
        Me.GroupBox100.Controls.Add(Me.NumericUpDown212)
        Me.GroupBox100.Controls.Add(Me.Label415)
        Me.GroupBox100.Controls.Add(Me.ComboBox37)
        Me.GroupBox100.Controls.Add(Me.Label406)
        Me.GroupBox100.Controls.Add(Me.Label408)
        Me.GroupBox100.Controls.Add(Me.NumericUpDown206)
        Me.GroupBox100.Controls.Add(Me.Button258)
        Me.GroupBox100.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox100.Name = "GroupBox100"
        Me.GroupBox100.Size = New System.Drawing.Size(824, 44)
        Me.GroupBox100.TabIndex = 22
        Me.GroupBox100.TabStop = False
        Me.GroupBox100.Text = "投注方案"
        '
        'CheckBox186
        '
        Me.CheckBox186.AutoSize = True
        Me.CheckBox186.Location = New System.Drawing.Point(686, 19)
        Me.CheckBox186.Name = "CheckBox186"
        Me.CheckBox186.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox186.TabIndex = 80
        Me.CheckBox186.Text = "组合成员"
        Me.CheckBox186.UseVisualStyleBackColor = True
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Location = New System.Drawing.Point(375, 19)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(17, 12)
        Me.Label385.TabIndex = 78
        Me.Label385.Text = "组"
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.Location = New System.Drawing.Point(236, 19)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(11, 12)
        Me.Label386.TabIndex = 76
        Me.Label386.Text = "-"
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Location = New System.Drawing.Point(102, 19)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(41, 12)
        Me.Label387.TabIndex = 77
        Me.Label387.Text = "查看第"
        '
        'Label397
        '
        Me.Label397.AutoSize = True
        Me.Label397.Location = New System.Drawing.Point(2, 19)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(53, 12)
        Me.Label397.TabIndex = 73
        Me.Label397.Text = "方案中的"
        '
        'Label398
        '
        Me.Label398.AutoSize = True
        Me.Label398.Location = New System.Drawing.Point(247, 19)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(77, 12)
        Me.Label398.TabIndex = 74
        Me.Label398.Text = "个号码选取最"
        '
        'Label399
        '
        Me.Label399.AutoSize = True
        Me.Label399.Location = New System.Drawing.Point(430, 19)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(17, 12)
        Me.Label399.TabIndex = 75
        Me.Label399.Text = "个"
        '
        'NumericUpDown207
        '
        Me.NumericUpDown207.Location = New System.Drawing.Point(392, 15)
        Me.NumericUpDown207.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown207.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown207.Name = "NumericUpDown207"
        Me.NumericUpDown207.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown207.TabIndex = 72
        Me.NumericUpDown207.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown208
        '
        Me.NumericUpDown208.Location = New System.Drawing.Point(324, 15)
        Me.NumericUpDown208.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown208.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown208.Name = "NumericUpDown208"
        Me.NumericUpDown208.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown208.TabIndex = 71
        Me.NumericUpDown208.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label400
        '
        Me.Label400.AutoSize = True
        Me.Label400.Location = New System.Drawing.Point(181, 19)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(17, 12)
        Me.Label400.TabIndex = 70
        Me.Label400.Text = "期"
        '
        'NumericUpDown209
        '
        Me.NumericUpDown209.Location = New System.Drawing.Point(198, 15)
        Me.NumericUpDown209.Name = "NumericUpDown209"
        Me.NumericUpDown209.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown209.TabIndex = 69
        Me.NumericUpDown209.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown210
        '
        Me.NumericUpDown210.Location = New System.Drawing.Point(143, 15)
        Me.NumericUpDown210.Name = "NumericUpDown210"
        Me.NumericUpDown210.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown210.TabIndex = 68
        Me.NumericUpDown210.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown211
        '
        Me.NumericUpDown211.Location = New System.Drawing.Point(55, 15)
        Me.NumericUpDown211.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.NumericUpDown211.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown211.Name = "NumericUpDown211"
        Me.NumericUpDown211.Size = New System.Drawing.Size(47, 21)
        Me.NumericUpDown211.TabIndex = 67
        Me.NumericUpDown211.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown213
        '
        Me.NumericUpDown213.Location = New System.Drawing.Point(527, 15)
        Me.NumericUpDown213.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown213.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown213.Name = "NumericUpDown213"
        Me.NumericUpDown213.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown213.TabIndex = 47
        Me.NumericUpDown213.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label416
        '
        Me.Label416.AutoSize = True
        Me.Label416.Location = New System.Drawing.Point(516, 19)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(11, 12)
        Me.Label416.TabIndex = 46
        Me.Label416.Text = "="
        '
        'NumericUpDown212
        '
        Me.NumericUpDown212.Location = New System.Drawing.Point(487, 15)
        Me.NumericUpDown212.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown212.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown212.Name = "NumericUpDown212"
        Me.NumericUpDown212.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown212.TabIndex = 45
        Me.NumericUpDown212.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label415
        '
        Me.Label415.AutoSize = True
        Me.Label415.Location = New System.Drawing.Point(476, 19)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(11, 12)
        Me.Label415.TabIndex = 44
        Me.Label415.Text = "="
        '
        'ComboBox37
        '
        Me.ComboBox37.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox37.FormattingEnabled = True
    End Sub

End Class
