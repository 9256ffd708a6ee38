Partial Class Form1

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'GroupBox7
        '
        Me.GroupBox7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(396, 302)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(367, 228)
        Me.GroupBox7.TabIndex = 51
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "多组两码积匹配"
        '
        'Button426
        '
        Me.Button426.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button426.Location = New System.Drawing.Point(300, 143)
        Me.Button426.Name = "Button426"
        Me.Button426.Size = New System.Drawing.Size(64, 20)
        Me.Button426.TabIndex = 95
        Me.Button426.Text = "去重粘贴"
        Me.Button426.UseVisualStyleBackColor = True
        '
        'Button186
        '
        Me.Button186.Location = New System.Drawing.Point(238, 176)
        Me.Button186.Name = "Button186"
        Me.Button186.Size = New System.Drawing.Size(41, 25)
        Me.Button186.TabIndex = 94
        Me.Button186.Text = "设范围"
        Me.Button186.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Me.Button73.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button73.Location = New System.Drawing.Point(285, 176)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(65, 25)
        Me.Button73.TabIndex = 93
        Me.Button73.Text = "复制"
        Me.Button73.UseVisualStyleBackColor = True
        '
        'CheckBox137
        '
        Me.CheckBox137.AutoSize = True
        Me.CheckBox137.Location = New System.Drawing.Point(258, 205)
        Me.CheckBox137.Name = "CheckBox137"
        Me.CheckBox137.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox137.TabIndex = 49
        Me.CheckBox137.Text = "计重"
        Me.CheckBox137.UseVisualStyleBackColor = True
        '
        'CheckBox138
        '
        Me.CheckBox138.AutoSize = True
        Me.CheckBox138.Location = New System.Drawing.Point(162, 205)
        Me.CheckBox138.Name = "CheckBox138"
        Me.CheckBox138.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox138.TabIndex = 48
        Me.CheckBox138.Text = "胆码"
        Me.CheckBox138.UseVisualStyleBackColor = True
        '
        'CheckBox139
        '
        Me.CheckBox139.AutoSize = True
        Me.CheckBox139.Location = New System.Drawing.Point(210, 205)
        Me.CheckBox139.Name = "CheckBox139"
        Me.CheckBox139.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox139.TabIndex = 47
        Me.CheckBox139.Text = "启用"
        Me.CheckBox139.UseVisualStyleBackColor = True
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label96.Location = New System.Drawing.Point(102, 207)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(11, 12)
        Me.Label96.TabIndex = 46
        Me.Label96.Text = "~"
        '
        'NumericUpDown78
        '
        Me.NumericUpDown78.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown78.Location = New System.Drawing.Point(113, 203)
        Me.NumericUpDown78.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown78.Name = "NumericUpDown78"
        Me.NumericUpDown78.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown78.TabIndex = 45
        '
        'NumericUpDown79
        '
        Me.NumericUpDown79.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown79.Location = New System.Drawing.Point(59, 203)
        Me.NumericUpDown79.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown79.Name = "NumericUpDown79"
        Me.NumericUpDown79.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown79.TabIndex = 44
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(6, 207)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(53, 12)
        Me.Label98.TabIndex = 43
        Me.Label98.Text = "定位匹配"
        '
        'ComboBox20
        '
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"0", "1", "2", "3", "01", "02", "03", "12", "13", "23", "012", "013", "023", "123"})
        Me.ComboBox20.Location = New System.Drawing.Point(246, 29)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox20.TabIndex = 42
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label101.Location = New System.Drawing.Point(229, 33)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(17, 12)
        Me.Label101.TabIndex = 41
        Me.Label101.Text = "特"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label128.Location = New System.Drawing.Point(102, 183)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(11, 12)
        Me.Label128.TabIndex = 35
        Me.Label128.Text = "~"
        '
        'NumericUpDown80
        '
        Me.NumericUpDown80.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown80.Location = New System.Drawing.Point(113, 179)
        Me.NumericUpDown80.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown80.Name = "NumericUpDown80"
        Me.NumericUpDown80.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown80.TabIndex = 34
        '
        'NumericUpDown81
        '
        Me.NumericUpDown81.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown81.Location = New System.Drawing.Point(59, 179)
        Me.NumericUpDown81.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown81.Name = "NumericUpDown81"
        Me.NumericUpDown81.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown81.TabIndex = 33
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox96.Location = New System.Drawing.Point(157, 29)
        Me.TextBox96.Multiline = True
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(72, 21)
        Me.TextBox96.TabIndex = 28
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(128, 33)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(29, 12)
        Me.Label129.TabIndex = 27
        Me.Label129.Text = "积值"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(6, 183)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(53, 12)
        Me.Label136.TabIndex = 26
        Me.Label136.Text = "传统匹配"
        '
        'Button62
        '
        Me.Button62.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button62.Location = New System.Drawing.Point(300, 123)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(50, 20)
        Me.Button62.TabIndex = 12
        Me.Button62.Text = "粘贴"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'dgv多组两码积匹配1
        '
        Me.dgv多组两码积匹配1.AllowUserToAddRows = False
        Me.dgv多组两码积匹配1.AllowUserToDeleteRows = False
        Me.dgv多组两码积匹配1.AllowUserToResizeColumns = False
        Me.dgv多组两码积匹配1.AllowUserToResizeRows = False
        Me.dgv多组两码积匹配1.BackgroundColor = System.Drawing.Color.White
        Me.dgv多组两码积匹配1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码积匹配1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewCheckBoxColumn21})
        Me.dgv多组两码积匹配1.EnableHeadersVisualStyles = False
        Me.dgv多组两码积匹配1.Location = New System.Drawing.Point(6, 63)
        Me.dgv多组两码积匹配1.Name = "dgv多组两码积匹配1"
        Me.dgv多组两码积匹配1.RowHeadersVisible = False
        Me.dgv多组两码积匹配1.RowTemplate.Height = 18
        Me.dgv多组两码积匹配1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码积匹配1.Size = New System.Drawing.Size(287, 110)
        Me.dgv多组两码积匹配1.TabIndex = 11
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn28.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn28.HeaderText = "两码积"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn29.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn29.HeaderText = "范围"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn21
        '
        Me.DataGridViewCheckBoxColumn21.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn21.HeaderText = "启用"
        Me.DataGridViewCheckBoxColumn21.Name = "DataGridViewCheckBoxColumn21"
        Me.DataGridViewCheckBoxColumn21.Width = 50
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(300, 103)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(50, 20)
        Me.Button63.TabIndex = 3
        Me.Button63.Text = "清空"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(300, 83)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(50, 20)
        Me.Button64.TabIndex = 2
        Me.Button64.Text = "删除"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(300, 63)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(50, 20)
        Me.Button65.TabIndex = 1
        Me.Button65.Text = "添加"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.Button425)
        Me.GroupBox39.Controls.Add(Me.Button185)
        Me.GroupBox39.Controls.Add(Me.Button72)
        Me.GroupBox39.Controls.Add(Me.CheckBox81)
        Me.GroupBox39.Controls.Add(Me.CheckBox82)
        Me.GroupBox39.Controls.Add(Me.CheckBox83)
        Me.GroupBox39.Controls.Add(Me.Label137)
        Me.GroupBox39.Controls.Add(Me.NumericUpDown22)
        Me.GroupBox39.Controls.Add(Me.NumericUpDown23)
        Me.GroupBox39.Controls.Add(Me.Label138)
        Me.GroupBox39.Controls.Add(Me.ComboBox30)
        Me.GroupBox39.Controls.Add(Me.Label139)
        Me.GroupBox39.Controls.Add(Me.Label140)
        Me.GroupBox39.Controls.Add(Me.NumericUpDown24)
        Me.GroupBox39.Controls.Add(Me.NumericUpDown25)
        Me.GroupBox39.Controls.Add(Me.TextBox88)
        Me.GroupBox39.Controls.Add(Me.Label141)
        Me.GroupBox39.Controls.Add(Me.Label142)
        Me.GroupBox39.Controls.Add(Me.Button120)
        Me.GroupBox39.Controls.Add(Me.dgv多组不定位匹配3)
        Me.GroupBox39.Controls.Add(Me.Button121)
        Me.GroupBox39.Controls.Add(Me.Button122)
        Me.GroupBox39.Controls.Add(Me.Button123)
        Me.GroupBox39.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox39.Location = New System.Drawing.Point(16, 302)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(367, 228)
        Me.GroupBox39.TabIndex = 50
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "多组不定位匹配3"
        '
        'Button425
        '
        Me.Button425.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button425.Location = New System.Drawing.Point(300, 143)
        Me.Button425.Name = "Button425"
        Me.Button425.Size = New System.Drawing.Size(64, 20)
        Me.Button425.TabIndex = 95
        Me.Button425.Text = "去重粘贴"
        Me.Button425.UseVisualStyleBackColor = True
        '
        'Button185
        '
        Me.Button185.Location = New System.Drawing.Point(238, 176)
        Me.Button185.Name = "Button185"
        Me.Button185.Size = New System.Drawing.Size(41, 25)
        Me.Button185.TabIndex = 94
        Me.Button185.Text = "设范围"
        Me.Button185.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button72.Location = New System.Drawing.Point(285, 176)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(65, 25)
        Me.Button72.TabIndex = 93
        Me.Button72.Text = "复制"
        Me.Button72.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.Location = New System.Drawing.Point(258, 205)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox81.TabIndex = 49
        Me.CheckBox81.Text = "计重"
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'CheckBox82
        '
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.Location = New System.Drawing.Point(162, 205)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox82.TabIndex = 48
        Me.CheckBox82.Text = "胆码"
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'CheckBox83
        '
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.Location = New System.Drawing.Point(210, 205)
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox83.TabIndex = 47
        Me.CheckBox83.Text = "启用"
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label137.Location = New System.Drawing.Point(102, 207)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(11, 12)
        Me.Label137.TabIndex = 46
        Me.Label137.Text = "~"
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown22.Location = New System.Drawing.Point(113, 203)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown22.TabIndex = 45
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown23.Location = New System.Drawing.Point(59, 203)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown23.TabIndex = 44
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(6, 207)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(53, 12)
        Me.Label138.TabIndex = 43
        Me.Label138.Text = "定位匹配"
        '
        'ComboBox30
        '
        Me.ComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {"0", "1", "2", "3", "01", "02", "03", "12", "13", "23", "012", "013", "023", "123"})
        Me.ComboBox30.Location = New System.Drawing.Point(246, 29)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox30.TabIndex = 42
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label139.Location = New System.Drawing.Point(229, 33)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(17, 12)
        Me.Label139.TabIndex = 41
        Me.Label139.Text = "特"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label140.Location = New System.Drawing.Point(102, 183)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(11, 12)
        Me.Label140.TabIndex = 35
        Me.Label140.Text = "~"
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown24.Location = New System.Drawing.Point(113, 179)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown24.TabIndex = 34
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown25.Location = New System.Drawing.Point(59, 179)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown25.TabIndex = 33
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox88.Location = New System.Drawing.Point(157, 29)
        Me.TextBox88.Multiline = True
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(72, 21)
        Me.TextBox88.TabIndex = 28
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(128, 33)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(29, 12)
        Me.Label141.TabIndex = 27
        Me.Label141.Text = "号码"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(6, 183)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(53, 12)
        Me.Label142.TabIndex = 26
        Me.Label142.Text = "传统匹配"
        '
        'Button120
        '
        Me.Button120.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button120.Location = New System.Drawing.Point(300, 123)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(50, 20)
        Me.Button120.TabIndex = 12
        Me.Button120.Text = "粘贴"
        Me.Button120.UseVisualStyleBackColor = True
        '
        'dgv多组不定位匹配3
        '
        Me.dgv多组不定位匹配3.AllowUserToAddRows = False
        Me.dgv多组不定位匹配3.AllowUserToDeleteRows = False
        Me.dgv多组不定位匹配3.AllowUserToResizeColumns = False
        Me.dgv多组不定位匹配3.AllowUserToResizeRows = False
        Me.dgv多组不定位匹配3.BackgroundColor = System.Drawing.Color.White
        Me.dgv多组不定位匹配3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组不定位匹配3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewCheckBoxColumn10})
        Me.dgv多组不定位匹配3.EnableHeadersVisualStyles = False
        Me.dgv多组不定位匹配3.Location = New System.Drawing.Point(6, 63)
        Me.dgv多组不定位匹配3.Name = "dgv多组不定位匹配3"
        Me.dgv多组不定位匹配3.RowHeadersVisible = False
        Me.dgv多组不定位匹配3.RowTemplate.Height = 18
        Me.dgv多组不定位匹配3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组不定位匹配3.Size = New System.Drawing.Size(287, 110)
        Me.dgv多组不定位匹配3.TabIndex = 11
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn32.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn32.HeaderText = "号码"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn33.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn33.HeaderText = "范围"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn10.HeaderText = "启用"
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        Me.DataGridViewCheckBoxColumn10.Width = 50
        '
        'Button121
        '
        Me.Button121.Location = New System.Drawing.Point(300, 103)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(50, 20)
        Me.Button121.TabIndex = 3
        Me.Button121.Text = "清空"
        Me.Button121.UseVisualStyleBackColor = True
        '
        'Button122
        '
        Me.Button122.Location = New System.Drawing.Point(300, 83)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(50, 20)
        Me.Button122.TabIndex = 2
        Me.Button122.Text = "删除"
        Me.Button122.UseVisualStyleBackColor = True
        '
        'Button123
        '
        Me.Button123.Location = New System.Drawing.Point(300, 63)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(50, 20)
        Me.Button123.TabIndex = 1
        Me.Button123.Text = "添加"
        Me.Button123.UseVisualStyleBackColor = True
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.Button424)
        Me.GroupBox38.Controls.Add(Me.Button184)
        Me.GroupBox38.Controls.Add(Me.Button71)
        Me.GroupBox38.Controls.Add(Me.CheckBox78)
        Me.GroupBox38.Controls.Add(Me.CheckBox79)
        Me.GroupBox38.Controls.Add(Me.CheckBox80)
        Me.GroupBox38.Controls.Add(Me.Label130)
        Me.GroupBox38.Controls.Add(Me.NumericUpDown18)
        Me.GroupBox38.Controls.Add(Me.NumericUpDown19)
        Me.GroupBox38.Controls.Add(Me.Label131)
        Me.GroupBox38.Controls.Add(Me.ComboBox28)
        Me.GroupBox38.Controls.Add(Me.Label132)
        Me.GroupBox38.Controls.Add(Me.Label133)
        Me.GroupBox38.Controls.Add(Me.NumericUpDown20)
        Me.GroupBox38.Controls.Add(Me.NumericUpDown21)
        Me.GroupBox38.Controls.Add(Me.TextBox25)
        Me.GroupBox38.Controls.Add(Me.Label134)
        Me.GroupBox38.Controls.Add(Me.Label135)
        Me.GroupBox38.Controls.Add(Me.Button100)
        Me.GroupBox38.Controls.Add(Me.dgv多组不定位匹配2)
        Me.GroupBox38.Controls.Add(Me.Button101)
        Me.GroupBox38.Controls.Add(Me.Button118)
        Me.GroupBox38.Controls.Add(Me.Button119)
        Me.GroupBox38.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox38.Location = New System.Drawing.Point(396, 68)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(367, 228)
        Me.GroupBox38.TabIndex = 49
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "多组不定位匹配2"
        '
        'Button424
        '
        Me.Button424.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button424.Location = New System.Drawing.Point(300, 143)
        Me.Button424.Name = "Button424"
        Me.Button424.Size = New System.Drawing.Size(64, 20)
        Me.Button424.TabIndex = 95
        Me.Button424.Text = "去重粘贴"
        Me.Button424.UseVisualStyleBackColor = True
        '
        'Button184
        '
        Me.Button184.Location = New System.Drawing.Point(238, 176)
        Me.Button184.Name = "Button184"
        Me.Button184.Size = New System.Drawing.Size(41, 25)
        Me.Button184.TabIndex = 94
        Me.Button184.Text = "设范围"
        Me.Button184.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button71.Location = New System.Drawing.Point(285, 176)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(65, 25)
        Me.Button71.TabIndex = 93
        Me.Button71.Text = "复制"
        Me.Button71.UseVisualStyleBackColor = True
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Location = New System.Drawing.Point(258, 205)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox78.TabIndex = 49
        Me.CheckBox78.Text = "计重"
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'CheckBox79
        '
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Location = New System.Drawing.Point(162, 206)
        Me.CheckBox79.Name = "CheckBox79"
    End Sub
End Class
