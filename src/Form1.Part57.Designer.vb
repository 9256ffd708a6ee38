Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining), System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart57()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ComboBox85.Location = New System.Drawing.Point(258, 29)
        Me.ComboBox85.Name = "ComboBox85"
        Me.ComboBox85.Size = New System.Drawing.Size(83, 20)
        Me.ComboBox85.TabIndex = 42
        '
        'Label588
        '
        Me.Label588.AutoSize = True
        Me.Label588.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label588.Location = New System.Drawing.Point(241, 33)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(17, 12)
        Me.Label588.TabIndex = 41
        Me.Label588.Text = "至"
        '
        'Label589
        '
        Me.Label589.AutoSize = True
        Me.Label589.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label589.Location = New System.Drawing.Point(102, 183)
        Me.Label589.Name = "Label589"
        Me.Label589.Size = New System.Drawing.Size(11, 12)
        Me.Label589.TabIndex = 35
        Me.Label589.Text = "-"
        '
        'NumericUpDown328
        '
        Me.NumericUpDown328.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown328.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown328.Location = New System.Drawing.Point(113, 179)
        Me.NumericUpDown328.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown328.Name = "NumericUpDown328"
        Me.NumericUpDown328.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown328.TabIndex = 34
        '
        'NumericUpDown329
        '
        Me.NumericUpDown329.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown329.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown329.Location = New System.Drawing.Point(59, 179)
        Me.NumericUpDown329.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown329.Name = "NumericUpDown329"
        Me.NumericUpDown329.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown329.TabIndex = 33
        '
        'TextBox151
        '
        Me.TextBox151.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox151.Location = New System.Drawing.Point(169, 29)
        Me.TextBox151.Multiline = True
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(72, 21)
        Me.TextBox151.TabIndex = 28
        '
        'Label590
        '
        Me.Label590.AutoSize = True
        Me.Label590.Location = New System.Drawing.Point(128, 33)
        Me.Label590.Name = "Label590"
        Me.Label590.Size = New System.Drawing.Size(41, 12)
        Me.Label590.TabIndex = 27
        Me.Label590.Text = "最大值"
        '
        'Label591
        '
        Me.Label591.AutoSize = True
        Me.Label591.Location = New System.Drawing.Point(6, 183)
        Me.Label591.Name = "Label591"
        Me.Label591.Size = New System.Drawing.Size(53, 12)
        Me.Label591.TabIndex = 26
        Me.Label591.Text = "最小倍数"
        '
        'Button495
        '
        Me.Button495.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button495.Location = New System.Drawing.Point(300, 123)
        Me.Button495.Name = "Button495"
        Me.Button495.Size = New System.Drawing.Size(50, 20)
        Me.Button495.TabIndex = 12
        Me.Button495.Text = "删除"
        Me.Button495.UseVisualStyleBackColor = True
        '
        'DataGridView19
        '
        Me.DataGridView19.AllowUserToAddRows = False
        Me.DataGridView19.AllowUserToDeleteRows = False
        Me.DataGridView19.AllowUserToResizeColumns = False
        Me.DataGridView19.AllowUserToResizeRows = False
        Me.DataGridView19.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView19.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView19.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView19.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewCheckBoxColumn42})
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView19.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridView19.EnableHeadersVisualStyles = False
        Me.DataGridView19.Location = New System.Drawing.Point(6, 63)
        Me.DataGridView19.Name = "DataGridView19"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView19.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView19.RowHeadersVisible = False
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView19.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView19.RowTemplate.Height = 18
        Me.DataGridView19.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView19.Size = New System.Drawing.Size(287, 110)
        Me.DataGridView19.TabIndex = 11
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn98.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn98.HeaderText = "最大值"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn99.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn99.HeaderText = "倍数"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn42
        '
        Me.DataGridViewCheckBoxColumn42.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn42.HeaderText = "TRUE"
        Me.DataGridViewCheckBoxColumn42.Name = "DataGridViewCheckBoxColumn42"
        Me.DataGridViewCheckBoxColumn42.Width = 50
        '
        'Button496
        '
        Me.Button496.Location = New System.Drawing.Point(300, 103)
        Me.Button496.Name = "Button496"
        Me.Button496.Size = New System.Drawing.Size(50, 20)
        Me.Button496.TabIndex = 3
        Me.Button496.Text = "修改"
        Me.Button496.UseVisualStyleBackColor = True
        '
        'Button497
        '
        Me.Button497.Location = New System.Drawing.Point(300, 83)
        Me.Button497.Name = "Button497"
        Me.Button497.Size = New System.Drawing.Size(50, 20)
        Me.Button497.TabIndex = 2
        Me.Button497.Text = "新增"
        Me.Button497.UseVisualStyleBackColor = True
        '
        'Button498
        '
        Me.Button498.Location = New System.Drawing.Point(300, 63)
        Me.Button498.Name = "Button498"
        Me.Button498.Size = New System.Drawing.Size(50, 20)
        Me.Button498.TabIndex = 1
        Me.Button498.Text = "读取"
        Me.Button498.UseVisualStyleBackColor = True
        '
        'TabPage36
        '
        Me.TabPage36.Controls.Add(Me.GroupBox151)
        Me.TabPage36.Controls.Add(Me.GroupBox150)
        Me.TabPage36.Controls.Add(Me.GroupBox147)
        Me.TabPage36.Controls.Add(Me.GroupBox148)
        Me.TabPage36.Controls.Add(Me.GroupBox149)
        Me.TabPage36.Location = New System.Drawing.Point(4, 49)
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage36.Size = New System.Drawing.Size(844, 551)
        Me.TabPage36.TabIndex = 20
        Me.TabPage36.Text = "赔率奖号方案"
        Me.TabPage36.UseVisualStyleBackColor = True
        '
        'GroupBox151
        '
        Me.GroupBox151.Controls.Add(Me.Button521)
        Me.GroupBox151.Controls.Add(Me.Button522)
        Me.GroupBox151.Controls.Add(Me.Button523)
        Me.GroupBox151.Controls.Add(Me.CheckBox211)
        Me.GroupBox151.Controls.Add(Me.CheckBox212)
        Me.GroupBox151.Controls.Add(Me.ComboBox91)
        Me.GroupBox151.Controls.Add(Me.TextBox161)
        Me.GroupBox151.Controls.Add(Me.Label612)
        Me.GroupBox151.Controls.Add(Me.TextBox162)
        Me.GroupBox151.Controls.Add(Me.Label613)
        Me.GroupBox151.Controls.Add(Me.Label614)
        Me.GroupBox151.Controls.Add(Me.NumericUpDown336)
        Me.GroupBox151.Controls.Add(Me.NumericUpDown337)
        Me.GroupBox151.Controls.Add(Me.Label615)
        Me.GroupBox151.Controls.Add(Me.TextBox163)
        Me.GroupBox151.Controls.Add(Me.Label616)
        Me.GroupBox151.Controls.Add(Me.Label617)
        Me.GroupBox151.Controls.Add(Me.Button524)
        Me.GroupBox151.Controls.Add(Me.DataGridView23)
        Me.GroupBox151.Controls.Add(Me.Button525)
        Me.GroupBox151.Controls.Add(Me.Button526)
        Me.GroupBox151.Controls.Add(Me.Button527)
        Me.GroupBox151.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox151.Location = New System.Drawing.Point(428, 301)
        Me.GroupBox151.Name = "GroupBox151"
        Me.GroupBox151.Size = New System.Drawing.Size(412, 227)
        Me.GroupBox151.TabIndex = 58
        Me.GroupBox151.TabStop = False
        Me.GroupBox151.Text = "冠亚大小单双"
        '
        'Button521
        '
        Me.Button521.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button521.Location = New System.Drawing.Point(339, 143)
        Me.Button521.Name = "Button521"
        Me.Button521.Size = New System.Drawing.Size(64, 20)
        Me.Button521.TabIndex = 95
        Me.Button521.Text = "清楚投注"
        Me.Button521.UseVisualStyleBackColor = True
        '
        'Button522
        '
        Me.Button522.Location = New System.Drawing.Point(273, 195)
        Me.Button522.Name = "Button522"
        Me.Button522.Size = New System.Drawing.Size(41, 25)
        Me.Button522.TabIndex = 94
        Me.Button522.Text = "恢复"
        Me.Button522.UseVisualStyleBackColor = True
        '
        'Button523
        '
        Me.Button523.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button523.Location = New System.Drawing.Point(339, 195)
        Me.Button523.Name = "Button523"
        Me.Button523.Size = New System.Drawing.Size(65, 25)
        Me.Button523.TabIndex = 93
        Me.Button523.Text = "设置第二复式"
        Me.Button523.UseVisualStyleBackColor = True
        '
        'CheckBox211
        '
        Me.CheckBox211.AutoSize = True
        Me.CheckBox211.Location = New System.Drawing.Point(6, 200)
        Me.CheckBox211.Name = "CheckBox211"
        Me.CheckBox211.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox211.TabIndex = 51
        Me.CheckBox211.Text = "FALSE"
        Me.CheckBox211.UseVisualStyleBackColor = True
        '
        'CheckBox212
        '
        Me.CheckBox212.AutoSize = True
        Me.CheckBox212.Location = New System.Drawing.Point(54, 200)
        Me.CheckBox212.Name = "CheckBox212"
        Me.CheckBox212.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox212.TabIndex = 50
        Me.CheckBox212.Text = "TRUE"
        Me.CheckBox212.UseVisualStyleBackColor = True
        '
        'ComboBox91
        '
        Me.ComboBox91.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox91.FormattingEnabled = True
        Me.ComboBox91.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13"})
        Me.ComboBox91.Location = New System.Drawing.Point(278, 28)
        Me.ComboBox91.Name = "ComboBox91"
        Me.ComboBox91.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox91.TabIndex = 40
        '
        'TextBox161
        '
        Me.TextBox161.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox161.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox161.Location = New System.Drawing.Point(193, 28)
        Me.TextBox161.Multiline = True
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(68, 21)
        Me.TextBox161.TabIndex = 6
        '
        'Label612
        '
        Me.Label612.AutoSize = True
        Me.Label612.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label612.Location = New System.Drawing.Point(176, 32)
        Me.Label612.Name = "Label612"
        Me.Label612.Size = New System.Drawing.Size(17, 12)
        Me.Label612.TabIndex = 38
        Me.Label612.Text = "至"
        '
        'TextBox162
        '
        Me.TextBox162.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox162.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox162.Location = New System.Drawing.Point(108, 28)
        Me.TextBox162.Multiline = True
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(68, 21)
        Me.TextBox162.TabIndex = 5
        '
        'Label613
        '
        Me.Label613.AutoSize = True
        Me.Label613.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label613.Location = New System.Drawing.Point(91, 32)
        Me.Label613.Name = "Label613"
        Me.Label613.Size = New System.Drawing.Size(17, 12)
        Me.Label613.TabIndex = 36
        Me.Label613.Text = "至"
        '
        'Label614
        '
        Me.Label614.AutoSize = True
        Me.Label614.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label614.Location = New System.Drawing.Point(174, 202)
        Me.Label614.Name = "Label614"
        Me.Label614.Size = New System.Drawing.Size(11, 12)
        Me.Label614.TabIndex = 35
        Me.Label614.Text = "-"
        '
        'NumericUpDown336
        '
        Me.NumericUpDown336.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown336.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown336.Location = New System.Drawing.Point(185, 198)
        Me.NumericUpDown336.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown336.Name = "NumericUpDown336"
        Me.NumericUpDown336.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown336.TabIndex = 34
        '
        'NumericUpDown337
        '
        Me.NumericUpDown337.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown337.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown337.Location = New System.Drawing.Point(131, 198)
        Me.NumericUpDown337.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown337.Name = "NumericUpDown337"
        Me.NumericUpDown337.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown337.TabIndex = 33
        '
        'Label615
        '
        Me.Label615.AutoSize = True
        Me.Label615.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label615.Location = New System.Drawing.Point(261, 32)
        Me.Label615.Name = "Label615"
        Me.Label615.Size = New System.Drawing.Size(17, 12)
        Me.Label615.TabIndex = 29
        Me.Label615.Text = "至"
        '
        'TextBox163
        '
        Me.TextBox163.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox163.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox163.Location = New System.Drawing.Point(23, 28)
        Me.TextBox163.Multiline = True
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(68, 21)
        Me.TextBox163.TabIndex = 4
        '
        'Label616
        '
        Me.Label616.AutoSize = True
        Me.Label616.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label616.Location = New System.Drawing.Point(6, 32)
        Me.Label616.Name = "Label616"
        Me.Label616.Size = New System.Drawing.Size(17, 12)
        Me.Label616.TabIndex = 27
        Me.Label616.Text = "第"
        '
        'Label617
        '
        Me.Label617.AutoSize = True
        Me.Label617.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label617.Location = New System.Drawing.Point(102, 202)
        Me.Label617.Name = "Label617"
        Me.Label617.Size = New System.Drawing.Size(29, 12)
        Me.Label617.TabIndex = 26
        Me.Label617.Text = "TRUE"
        '
        'Button524
        '
        Me.Button524.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button524.Location = New System.Drawing.Point(339, 123)
        Me.Button524.Name = "Button524"
        Me.Button524.Size = New System.Drawing.Size(50, 20)
        Me.Button524.TabIndex = 12
        Me.Button524.Text = "删除"
        Me.Button524.UseVisualStyleBackColor = True
        '
        'DataGridView23
        '
        Me.DataGridView23.AllowUserToAddRows = False
        Me.DataGridView23.AllowUserToDeleteRows = False
        Me.DataGridView23.AllowUserToResizeColumns = False
        Me.DataGridView23.AllowUserToResizeRows = False
        Me.DataGridView23.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView23.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView23.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView23.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView23.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.DataGridViewCheckBoxColumn46})
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView23.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridView23.EnableHeadersVisualStyles = False
        Me.DataGridView23.Location = New System.Drawing.Point(6, 63)
        Me.DataGridView23.Name = "DataGridView23"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView23.RowHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView23.RowHeadersVisible = False
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView23.RowsDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridView23.RowTemplate.Height = 18
        Me.DataGridView23.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView23.Size = New System.Drawing.Size(329, 125)
        Me.DataGridView23.TabIndex = 11
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn106.HeaderText = "奖金公式"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn107.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn107.HeaderText = "倍数"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        Me.DataGridViewTextBoxColumn107.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn107.Width = 59
        '
        'DataGridViewCheckBoxColumn46
        '
        Me.DataGridViewCheckBoxColumn46.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn46.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn46.HeaderText = "TRUE"
        Me.DataGridViewCheckBoxColumn46.Name = "DataGridViewCheckBoxColumn46"
        Me.DataGridViewCheckBoxColumn46.Width = 35
        '
        'Button525
        '
        Me.Button525.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button525.Location = New System.Drawing.Point(339, 103)
        Me.Button525.Name = "Button525"
        Me.Button525.Size = New System.Drawing.Size(50, 20)
        Me.Button525.TabIndex = 3
        Me.Button525.Text = "修改"
        Me.Button525.UseVisualStyleBackColor = True
        '
        'Button526
        '
        Me.Button526.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button526.Location = New System.Drawing.Point(339, 83)
        Me.Button526.Name = "Button526"
        Me.Button526.Size = New System.Drawing.Size(50, 20)
        Me.Button526.TabIndex = 2
        Me.Button526.Text = "新增"
        Me.Button526.UseVisualStyleBackColor = True
        '
        'Button527
        '
        Me.Button527.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button527.Location = New System.Drawing.Point(339, 63)
        Me.Button527.Name = "Button527"
        Me.Button527.Size = New System.Drawing.Size(50, 20)
        Me.Button527.TabIndex = 1
        Me.Button527.Text = "读取"
        Me.Button527.UseVisualStyleBackColor = True
        '
        'GroupBox150
        '
        Me.GroupBox150.Controls.Add(Me.Button514)
        Me.GroupBox150.Controls.Add(Me.Button515)
        Me.GroupBox150.Controls.Add(Me.Button516)
        Me.GroupBox150.Controls.Add(Me.CheckBox209)
        Me.GroupBox150.Controls.Add(Me.CheckBox210)
        Me.GroupBox150.Controls.Add(Me.ComboBox90)
        Me.GroupBox150.Controls.Add(Me.TextBox158)
        Me.GroupBox150.Controls.Add(Me.Label606)
        Me.GroupBox150.Controls.Add(Me.TextBox159)
        Me.GroupBox150.Controls.Add(Me.Label607)
        Me.GroupBox150.Controls.Add(Me.Label608)
        Me.GroupBox150.Controls.Add(Me.NumericUpDown334)
        Me.GroupBox150.Controls.Add(Me.NumericUpDown335)
        Me.GroupBox150.Controls.Add(Me.Label609)
        Me.GroupBox150.Controls.Add(Me.TextBox160)
        Me.GroupBox150.Controls.Add(Me.Label610)
        Me.GroupBox150.Controls.Add(Me.Label611)
        Me.GroupBox150.Controls.Add(Me.Button517)
        Me.GroupBox150.Controls.Add(Me.DataGridView22)
        Me.GroupBox150.Controls.Add(Me.Button518)
        Me.GroupBox150.Controls.Add(Me.Button519)
        Me.GroupBox150.Controls.Add(Me.Button520)
        Me.GroupBox150.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox150.Location = New System.Drawing.Point(428, 68)
        Me.GroupBox150.Name = "GroupBox150"
        Me.GroupBox150.Size = New System.Drawing.Size(412, 227)
        Me.GroupBox150.TabIndex = 57
        Me.GroupBox150.TabStop = False
        Me.GroupBox150.Text = "定位不定胆"
        '
        'Button514
        '
        Me.Button514.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button514.Location = New System.Drawing.Point(339, 143)
        Me.Button514.Name = "Button514"
        Me.Button514.Size = New System.Drawing.Size(64, 20)
        Me.Button514.TabIndex = 95
        Me.Button514.Text = "清楚投注"
        Me.Button514.UseVisualStyleBackColor = True
        '
        'Button515
        '
        Me.Button515.Location = New System.Drawing.Point(273, 197)
        Me.Button515.Name = "Button515"
        Me.Button515.Size = New System.Drawing.Size(41, 25)
        Me.Button515.TabIndex = 94
        Me.Button515.Text = "恢复"
        Me.Button515.UseVisualStyleBackColor = True
        '
        'Button516
        '
        Me.Button516.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button516.Location = New System.Drawing.Point(339, 197)
        Me.Button516.Name = "Button516"
        Me.Button516.Size = New System.Drawing.Size(65, 25)
        Me.Button516.TabIndex = 93
        Me.Button516.Text = "设置第二复式"
        Me.Button516.UseVisualStyleBackColor = True
        '
        'CheckBox209
        '
        Me.CheckBox209.AutoSize = True
        Me.CheckBox209.Location = New System.Drawing.Point(6, 201)
        Me.CheckBox209.Name = "CheckBox209"
        Me.CheckBox209.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox209.TabIndex = 51
        Me.CheckBox209.Text = "FALSE"
        Me.CheckBox209.UseVisualStyleBackColor = True
        '
        'CheckBox210
        '
        Me.CheckBox210.AutoSize = True
        Me.CheckBox210.Location = New System.Drawing.Point(54, 201)
        Me.CheckBox210.Name = "CheckBox210"
        Me.CheckBox210.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox210.TabIndex = 50
        Me.CheckBox210.Text = "TRUE"
        Me.CheckBox210.UseVisualStyleBackColor = True
        '
        'ComboBox90
        '
        Me.ComboBox90.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox90.FormattingEnabled = True
        Me.ComboBox90.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13"})
        Me.ComboBox90.Location = New System.Drawing.Point(278, 28)
        Me.ComboBox90.Name = "ComboBox90"
        Me.ComboBox90.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox90.TabIndex = 40
        '
        'TextBox158
        '
        Me.TextBox158.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox158.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox158.Location = New System.Drawing.Point(193, 28)
        Me.TextBox158.Multiline = True
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(68, 21)
        Me.TextBox158.TabIndex = 6
        '
        'Label606
        '
        Me.Label606.AutoSize = True
        Me.Label606.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label606.Location = New System.Drawing.Point(176, 32)
        Me.Label606.Name = "Label606"
        Me.Label606.Size = New System.Drawing.Size(17, 12)
        Me.Label606.TabIndex = 38
        Me.Label606.Text = "至"
        '
        'TextBox159
        '
        Me.TextBox159.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox159.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox159.Location = New System.Drawing.Point(108, 28)
        Me.TextBox159.Multiline = True
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(68, 21)
        Me.TextBox159.TabIndex = 5
        '
        'Label607
        '
        Me.Label607.AutoSize = True
        Me.Label607.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label607.Location = New System.Drawing.Point(91, 32)
        Me.Label607.Name = "Label607"
        Me.Label607.Size = New System.Drawing.Size(17, 12)
        Me.Label607.TabIndex = 36
        Me.Label607.Text = "至"
        '
        'Label608
        '
        Me.Label608.AutoSize = True
        Me.Label608.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label608.Location = New System.Drawing.Point(174, 203)
        Me.Label608.Name = "Label608"
        Me.Label608.Size = New System.Drawing.Size(11, 12)
        Me.Label608.TabIndex = 35
        Me.Label608.Text = "-"
        '
        'NumericUpDown334
        '
        Me.NumericUpDown334.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown334.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown334.Location = New System.Drawing.Point(185, 199)
        Me.NumericUpDown334.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown334.Name = "NumericUpDown334"
        Me.NumericUpDown334.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown334.TabIndex = 34
        '
        'NumericUpDown335
        '
        Me.NumericUpDown335.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown335.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown335.Location = New System.Drawing.Point(131, 199)
        Me.NumericUpDown335.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown335.Name = "NumericUpDown335"
    End Sub
End Class
