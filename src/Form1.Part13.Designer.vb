Partial Class Form1

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.GroupBox35.Size = New System.Drawing.Size(384, 182)
        Me.GroupBox35.TabIndex = 50
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "多组定位两码积"
        '
        'Button422
        '
        Me.Button422.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button422.Location = New System.Drawing.Point(312, 129)
        Me.Button422.Name = "Button422"
        Me.Button422.Size = New System.Drawing.Size(64, 20)
        Me.Button422.TabIndex = 94
        Me.Button422.Text = "去重粘贴"
        Me.Button422.UseVisualStyleBackColor = True
        '
        'Button182
        '
        Me.Button182.Location = New System.Drawing.Point(250, 151)
        Me.Button182.Name = "Button182"
        Me.Button182.Size = New System.Drawing.Size(41, 25)
        Me.Button182.TabIndex = 93
        Me.Button182.Text = "设范围"
        Me.Button182.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button69.Location = New System.Drawing.Point(297, 151)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(65, 25)
        Me.Button69.TabIndex = 92
        Me.Button69.Text = "复制"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'TextBox84
        '
        Me.TextBox84.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox84.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox84.Location = New System.Drawing.Point(33, 23)
        Me.TextBox84.Multiline = True
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(68, 21)
        Me.TextBox84.TabIndex = 62
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label184.Location = New System.Drawing.Point(4, 27)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(29, 12)
        Me.Label184.TabIndex = 61
        Me.Label184.Text = "百位"
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox85.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox85.Location = New System.Drawing.Point(130, 23)
        Me.TextBox85.Multiline = True
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(68, 21)
        Me.TextBox85.TabIndex = 63
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label185.Location = New System.Drawing.Point(101, 27)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(29, 12)
        Me.Label185.TabIndex = 67
        Me.Label185.Text = "十位"
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox86.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox86.Location = New System.Drawing.Point(227, 23)
        Me.TextBox86.Multiline = True
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(68, 21)
        Me.TextBox86.TabIndex = 64
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label188.Location = New System.Drawing.Point(198, 27)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(29, 12)
        Me.Label188.TabIndex = 69
        Me.Label188.Text = "个位"
        '
        'dgv多组定位两码积匹配
        '
        Me.dgv多组定位两码积匹配.AllowUserToAddRows = False
        Me.dgv多组定位两码积匹配.AllowUserToDeleteRows = False
        Me.dgv多组定位两码积匹配.AllowUserToResizeColumns = False
        Me.dgv多组定位两码积匹配.AllowUserToResizeRows = False
        Me.dgv多组定位两码积匹配.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv多组定位两码积匹配.BackgroundColor = System.Drawing.Color.White
        Me.dgv多组定位两码积匹配.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组定位两码积匹配.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn26, Me.DataGridViewCheckBoxColumn16})
        Me.dgv多组定位两码积匹配.EnableHeadersVisualStyles = False
        Me.dgv多组定位两码积匹配.Location = New System.Drawing.Point(6, 49)
        Me.dgv多组定位两码积匹配.Name = "dgv多组定位两码积匹配"
        Me.dgv多组定位两码积匹配.RowHeadersVisible = False
        Me.dgv多组定位两码积匹配.RowTemplate.Height = 18
        Me.dgv多组定位两码积匹配.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组定位两码积匹配.Size = New System.Drawing.Size(300, 100)
        Me.dgv多组定位两码积匹配.TabIndex = 58
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn24.HeaderText = "定位号码"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn26.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn26.HeaderText = "范围"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn26.Width = 60
        '
        'DataGridViewCheckBoxColumn16
        '
        Me.DataGridViewCheckBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn16.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn16.HeaderText = "启用"
        Me.DataGridViewCheckBoxColumn16.Name = "DataGridViewCheckBoxColumn16"
        Me.DataGridViewCheckBoxColumn16.Width = 40
        '
        'CheckBox108
        '
        Me.CheckBox108.AutoSize = True
        Me.CheckBox108.Location = New System.Drawing.Point(6, 154)
        Me.CheckBox108.Name = "CheckBox108"
        Me.CheckBox108.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox108.TabIndex = 48
        Me.CheckBox108.Text = ""
        Me.CheckBox108.UseVisualStyleBackColor = True
        '
        'ComboBox47
        '
        Me.ComboBox47.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox47.FormattingEnabled = True
        Me.ComboBox47.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "12", "13", "23", "10", "11", "12", "13"})
        Me.ComboBox47.Location = New System.Drawing.Point(312, 23)
        Me.ComboBox47.Name = "ComboBox47"
        Me.ComboBox47.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox47.TabIndex = 71
        '
        'CheckBox107
        '
        Me.CheckBox107.AutoSize = True
        Me.CheckBox107.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox107.Location = New System.Drawing.Point(56, 154)
        Me.CheckBox107.Name = "CheckBox107"
        Me.CheckBox107.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox107.TabIndex = 72
        Me.CheckBox107.Text = "启用"
        Me.CheckBox107.UseVisualStyleBackColor = True
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label186.Location = New System.Drawing.Point(176, 156)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(11, 12)
        Me.Label186.TabIndex = 66
        Me.Label186.Text = "-"
        '
        'NumericUpDown56
        '
        Me.NumericUpDown56.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown56.Location = New System.Drawing.Point(187, 152)
        Me.NumericUpDown56.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown56.Name = "NumericUpDown56"
        Me.NumericUpDown56.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown56.TabIndex = 65
        '
        'NumericUpDown57
        '
        Me.NumericUpDown57.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown57.Location = New System.Drawing.Point(133, 152)
        Me.NumericUpDown57.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown57.Name = "NumericUpDown57"
        Me.NumericUpDown57.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown57.TabIndex = 64
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label187.Location = New System.Drawing.Point(104, 156)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(29, 12)
        Me.Label187.TabIndex = 60
        Me.Label187.Text = "尾数"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label189.Location = New System.Drawing.Point(295, 28)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(17, 12)
        Me.Label189.TabIndex = 63
        Me.Label189.Text = "→"
        '
        'Button149
        '
        Me.Button149.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button149.Location = New System.Drawing.Point(312, 109)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(50, 20)
        Me.Button149.TabIndex = 59
        Me.Button149.Text = "粘贴"
        Me.Button149.UseVisualStyleBackColor = True
        '
        'Button150
        '
        Me.Button150.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button150.Location = New System.Drawing.Point(312, 89)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(50, 20)
        Me.Button150.TabIndex = 57
        Me.Button150.Text = "清空"
        Me.Button150.UseVisualStyleBackColor = True
        '
        'Button151
        '
        Me.Button151.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button151.Location = New System.Drawing.Point(312, 69)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(50, 20)
        Me.Button151.TabIndex = 56
        Me.Button151.Text = "删除"
        Me.Button151.UseVisualStyleBackColor = True
        '
        'Button152
        '
        Me.Button152.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button152.Location = New System.Drawing.Point(312, 49)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(50, 20)
        Me.Button152.TabIndex = 55
        Me.Button152.Text = "添加"
        Me.Button152.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Button421)
        Me.GroupBox34.Controls.Add(Me.Button181)
        Me.GroupBox34.Controls.Add(Me.Button68)
        Me.GroupBox34.Controls.Add(Me.TextBox77)
        Me.GroupBox34.Controls.Add(Me.Label171)
        Me.GroupBox34.Controls.Add(Me.TextBox82)
        Me.GroupBox34.Controls.Add(Me.Label178)
        Me.GroupBox34.Controls.Add(Me.TextBox83)
        Me.GroupBox34.Controls.Add(Me.Label181)
        Me.GroupBox34.Controls.Add(Me.dgv多组定位两码差匹配)
        Me.GroupBox34.Controls.Add(Me.CheckBox106)
        Me.GroupBox34.Controls.Add(Me.ComboBox45)
        Me.GroupBox34.Controls.Add(Me.CheckBox105)
        Me.GroupBox34.Controls.Add(Me.Label179)
        Me.GroupBox34.Controls.Add(Me.NumericUpDown54)
        Me.GroupBox34.Controls.Add(Me.NumericUpDown55)
        Me.GroupBox34.Controls.Add(Me.Label180)
        Me.GroupBox34.Controls.Add(Me.Label182)
        Me.GroupBox34.Controls.Add(Me.Button145)
        Me.GroupBox34.Controls.Add(Me.Button146)
        Me.GroupBox34.Controls.Add(Me.Button147)
        Me.GroupBox34.Controls.Add(Me.Button148)
        Me.GroupBox34.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox34.Location = New System.Drawing.Point(16, 369)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(388, 182)
        Me.GroupBox34.TabIndex = 51
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "多组定位两码差"
        '
        'Button421
        '
        Me.Button421.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button421.Location = New System.Drawing.Point(312, 129)
        Me.Button421.Name = "Button421"
        Me.Button421.Size = New System.Drawing.Size(64, 20)
        Me.Button421.TabIndex = 94
        Me.Button421.Text = "去重粘贴"
        Me.Button421.UseVisualStyleBackColor = True
        '
        'Button181
        '
        Me.Button181.Location = New System.Drawing.Point(250, 151)
        Me.Button181.Name = "Button181"
        Me.Button181.Size = New System.Drawing.Size(41, 25)
        Me.Button181.TabIndex = 93
        Me.Button181.Text = "设范围"
        Me.Button181.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button68.Location = New System.Drawing.Point(297, 151)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(65, 25)
        Me.Button68.TabIndex = 92
        Me.Button68.Text = "复制"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'TextBox77
        '
        Me.TextBox77.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox77.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox77.Location = New System.Drawing.Point(33, 23)
        Me.TextBox77.Multiline = True
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(68, 21)
        Me.TextBox77.TabIndex = 62
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label171.Location = New System.Drawing.Point(4, 27)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(29, 12)
        Me.Label171.TabIndex = 61
        Me.Label171.Text = "百位"
        '
        'TextBox82
        '
        Me.TextBox82.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox82.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox82.Location = New System.Drawing.Point(130, 23)
        Me.TextBox82.Multiline = True
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(68, 21)
        Me.TextBox82.TabIndex = 63
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label178.Location = New System.Drawing.Point(101, 27)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(29, 12)
        Me.Label178.TabIndex = 67
        Me.Label178.Text = "十位"
        '
        'TextBox83
        '
        Me.TextBox83.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox83.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox83.Location = New System.Drawing.Point(227, 23)
        Me.TextBox83.Multiline = True
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(68, 21)
        Me.TextBox83.TabIndex = 64
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label181.Location = New System.Drawing.Point(198, 27)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(29, 12)
        Me.Label181.TabIndex = 69
        Me.Label181.Text = "个位"
        '
        'dgv多组定位两码差匹配
        '
        Me.dgv多组定位两码差匹配.AllowUserToAddRows = False
        Me.dgv多组定位两码差匹配.AllowUserToDeleteRows = False
        Me.dgv多组定位两码差匹配.AllowUserToResizeColumns = False
        Me.dgv多组定位两码差匹配.AllowUserToResizeRows = False
        Me.dgv多组定位两码差匹配.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv多组定位两码差匹配.BackgroundColor = System.Drawing.Color.White
        Me.dgv多组定位两码差匹配.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组定位两码差匹配.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn23, Me.DataGridViewCheckBoxColumn9})
        Me.dgv多组定位两码差匹配.EnableHeadersVisualStyles = False
        Me.dgv多组定位两码差匹配.Location = New System.Drawing.Point(6, 49)
        Me.dgv多组定位两码差匹配.Name = "dgv多组定位两码差匹配"
        Me.dgv多组定位两码差匹配.RowHeadersVisible = False
        Me.dgv多组定位两码差匹配.RowTemplate.Height = 18
        Me.dgv多组定位两码差匹配.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组定位两码差匹配.Size = New System.Drawing.Size(300, 100)
        Me.dgv多组定位两码差匹配.TabIndex = 58
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn21.HeaderText = "定位号码"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn23.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn23.HeaderText = "范围"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn23.Width = 60
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn9.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn9.HeaderText = "启用"
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        Me.DataGridViewCheckBoxColumn9.Width = 40
        '
        'CheckBox106
        '
        Me.CheckBox106.AutoSize = True
        Me.CheckBox106.Location = New System.Drawing.Point(6, 154)
        Me.CheckBox106.Name = "CheckBox106"
        Me.CheckBox106.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox106.TabIndex = 48
        Me.CheckBox106.Text = ""
        Me.CheckBox106.UseVisualStyleBackColor = True
        '
        'ComboBox45
        '
        Me.ComboBox45.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "12", "13", "23", "10", "11", "12", "13"})
        Me.ComboBox45.Location = New System.Drawing.Point(312, 23)
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox45.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox45.TabIndex = 71
        '
        'CheckBox105
        '
        Me.CheckBox105.AutoSize = True
        Me.CheckBox105.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox105.Location = New System.Drawing.Point(56, 154)
        Me.CheckBox105.Name = "CheckBox105"
        Me.CheckBox105.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox105.TabIndex = 72
        Me.CheckBox105.Text = "启用"
        Me.CheckBox105.UseVisualStyleBackColor = True
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label179.Location = New System.Drawing.Point(176, 156)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(11, 12)
        Me.Label179.TabIndex = 66
        Me.Label179.Text = "-"
        '
        'NumericUpDown54
        '
        Me.NumericUpDown54.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown54.Location = New System.Drawing.Point(187, 152)
        Me.NumericUpDown54.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown54.Name = "NumericUpDown54"
        Me.NumericUpDown54.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown54.TabIndex = 65
        '
        'NumericUpDown55
        '
        Me.NumericUpDown55.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown55.Location = New System.Drawing.Point(133, 152)
        Me.NumericUpDown55.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown55.Name = "NumericUpDown55"
        Me.NumericUpDown55.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown55.TabIndex = 64
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label180.Location = New System.Drawing.Point(104, 156)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(29, 12)
        Me.Label180.TabIndex = 60
        Me.Label180.Text = "尾数"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label182.Location = New System.Drawing.Point(295, 28)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(17, 12)
        Me.Label182.TabIndex = 63
        Me.Label182.Text = "→"
        '
        'Button145
        '
        Me.Button145.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button145.Location = New System.Drawing.Point(312, 109)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(50, 20)
        Me.Button145.TabIndex = 59
        Me.Button145.Text = "粘贴"
        Me.Button145.UseVisualStyleBackColor = True
        '
        'Button146
        '
        Me.Button146.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button146.Location = New System.Drawing.Point(312, 89)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(50, 20)
        Me.Button146.TabIndex = 57
        Me.Button146.Text = "清空"
        Me.Button146.UseVisualStyleBackColor = True
        '
        'Button147
        '
        Me.Button147.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button147.Location = New System.Drawing.Point(312, 69)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(50, 20)
        Me.Button147.TabIndex = 56
        Me.Button147.Text = "删除"
        Me.Button147.UseVisualStyleBackColor = True
        '
        'Button148
        '
        Me.Button148.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button148.Location = New System.Drawing.Point(312, 49)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(50, 20)
        Me.Button148.TabIndex = 55
        Me.Button148.Text = "添加"
        Me.Button148.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.Button420)
        Me.GroupBox30.Controls.Add(Me.Button180)
        Me.GroupBox30.Controls.Add(Me.Button67)
        Me.GroupBox30.Controls.Add(Me.CheckBox57)
        Me.GroupBox30.Controls.Add(Me.CheckBox104)
        Me.GroupBox30.Controls.Add(Me.ComboBox43)
        Me.GroupBox30.Controls.Add(Me.TextBox54)
        Me.GroupBox30.Controls.Add(Me.Label111)
        Me.GroupBox30.Controls.Add(Me.TextBox61)
        Me.GroupBox30.Controls.Add(Me.Label112)
        Me.GroupBox30.Controls.Add(Me.Label113)
        Me.GroupBox30.Controls.Add(Me.NumericUpDown52)
        Me.GroupBox30.Controls.Add(Me.NumericUpDown53)
        Me.GroupBox30.Controls.Add(Me.Label114)
        Me.GroupBox30.Controls.Add(Me.TextBox62)
        Me.GroupBox30.Controls.Add(Me.Label127)
        Me.GroupBox30.Controls.Add(Me.Label157)
        Me.GroupBox30.Controls.Add(Me.Button55)
        Me.GroupBox30.Controls.Add(Me.dgv多组定位两码合匹配)
        Me.GroupBox30.Controls.Add(Me.Button116)
        Me.GroupBox30.Controls.Add(Me.Button117)
        Me.GroupBox30.Controls.Add(Me.Button144)
        Me.GroupBox30.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox30.Location = New System.Drawing.Point(410, 181)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(384, 182)
        Me.GroupBox30.TabIndex = 52
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "多组定位两码合"
        '
        'Button420
        '
        Me.Button420.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button420.Location = New System.Drawing.Point(312, 129)
        Me.Button420.Name = "Button420"
        Me.Button420.Size = New System.Drawing.Size(64, 20)
        Me.Button420.TabIndex = 94
        Me.Button420.Text = "去重粘贴"
        Me.Button420.UseVisualStyleBackColor = True
        '
        'Button180
        '
        Me.Button180.Location = New System.Drawing.Point(250, 151)
        Me.Button180.Name = "Button180"
        Me.Button180.Size = New System.Drawing.Size(41, 25)
        Me.Button180.TabIndex = 93
        Me.Button180.Text = "设范围"
        Me.Button180.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button67.Location = New System.Drawing.Point(297, 151)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(65, 25)
        Me.Button67.TabIndex = 92
        Me.Button67.Text = "复制"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'CheckBox57
        '
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Location = New System.Drawing.Point(6, 154)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox57.TabIndex = 48
        Me.CheckBox57.Text = ""
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'CheckBox104
        '
        Me.CheckBox104.AutoSize = True
        Me.CheckBox104.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
    End Sub
End Class
