Partial Class Form1

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Me.Label74.Size = New System.Drawing.Size(17, 12)
        Me.Label74.TabIndex = 38
        Me.Label74.Text = "个"
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox80.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox80.Location = New System.Drawing.Point(120, 28)
        Me.TextBox80.Multiline = True
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(68, 21)
        Me.TextBox80.TabIndex = 39
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label80.Location = New System.Drawing.Point(103, 32)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(17, 12)
        Me.Label80.TabIndex = 55
        Me.Label80.Text = "十"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label102.Location = New System.Drawing.Point(290, 32)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(29, 12)
        Me.Label102.TabIndex = 55
        Me.Label102.Text = "范围"
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox81.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox81.Location = New System.Drawing.Point(33, 28)
        Me.TextBox81.Multiline = True
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(68, 21)
        Me.TextBox81.TabIndex = 39
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label103.Location = New System.Drawing.Point(16, 32)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(17, 12)
        Me.Label103.TabIndex = 55
        Me.Label103.Text = "百"
        '
        'Button106
        '
        Me.Button106.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button106.Location = New System.Drawing.Point(385, 117)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(50, 20)
        Me.Button106.TabIndex = 12
        Me.Button106.Text = "粘贴"
        Me.Button106.UseVisualStyleBackColor = True
        '
        'dgv多组定位复式匹配2
        '
        Me.dgv多组定位复式匹配2.AllowUserToAddRows = False
        Me.dgv多组定位复式匹配2.AllowUserToDeleteRows = False
        Me.dgv多组定位复式匹配2.AllowUserToResizeColumns = False
        Me.dgv多组定位复式匹配2.AllowUserToResizeRows = False
        Me.dgv多组定位复式匹配2.BackgroundColor = System.Drawing.Color.White
        Me.dgv多组定位复式匹配2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组定位复式匹配2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn20, Me.DataGridViewCheckBoxColumn7})
        Me.dgv多组定位复式匹配2.EnableHeadersVisualStyles = False
        Me.dgv多组定位复式匹配2.Location = New System.Drawing.Point(6, 57)
        Me.dgv多组定位复式匹配2.Name = "dgv多组定位复式匹配2"
        Me.dgv多组定位复式匹配2.RowHeadersVisible = False
        Me.dgv多组定位复式匹配2.RowTemplate.Height = 18
        Me.dgv多组定位复式匹配2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组定位复式匹配2.Size = New System.Drawing.Size(373, 128)
        Me.dgv多组定位复式匹配2.TabIndex = 11
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn17.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn17.HeaderText = "定位复式"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn20.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn20.HeaderText = "范围"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn7.HeaderText = "启用"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        Me.DataGridViewCheckBoxColumn7.Width = 50
        '
        'Button107
        '
        Me.Button107.Location = New System.Drawing.Point(385, 97)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(50, 20)
        Me.Button107.TabIndex = 3
        Me.Button107.Text = "清空"
        Me.Button107.UseVisualStyleBackColor = True
        '
        'Button108
        '
        Me.Button108.Location = New System.Drawing.Point(385, 77)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(50, 20)
        Me.Button108.TabIndex = 2
        Me.Button108.Text = "删除"
        Me.Button108.UseVisualStyleBackColor = True
        '
        'Button109
        '
        Me.Button109.Location = New System.Drawing.Point(385, 57)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(50, 20)
        Me.Button109.TabIndex = 1
        Me.Button109.Text = "添加"
        Me.Button109.UseVisualStyleBackColor = True
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.Button431)
        Me.GroupBox32.Controls.Add(Me.Button191)
        Me.GroupBox32.Controls.Add(Me.Button169)
        Me.GroupBox32.Controls.Add(Me.CheckBox35)
        Me.GroupBox32.Controls.Add(Me.CheckBox56)
        Me.GroupBox32.Controls.Add(Me.ComboBox17)
        Me.GroupBox32.Controls.Add(Me.TextBox78)
        Me.GroupBox32.Controls.Add(Me.Label79)
        Me.GroupBox32.Controls.Add(Me.TextBox52)
        Me.GroupBox32.Controls.Add(Me.Label78)
        Me.GroupBox32.Controls.Add(Me.Label73)
        Me.GroupBox32.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox32.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox32.Controls.Add(Me.Label75)
        Me.GroupBox32.Controls.Add(Me.TextBox49)
        Me.GroupBox32.Controls.Add(Me.Label76)
        Me.GroupBox32.Controls.Add(Me.Label77)
        Me.GroupBox32.Controls.Add(Me.Button102)
        Me.GroupBox32.Controls.Add(Me.dgv多组定位复式匹配1)
        Me.GroupBox32.Controls.Add(Me.Button103)
        Me.GroupBox32.Controls.Add(Me.Button104)
        Me.GroupBox32.Controls.Add(Me.Button105)
        Me.GroupBox32.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox32.Location = New System.Drawing.Point(16, 71)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(456, 224)
        Me.GroupBox32.TabIndex = 51
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "多组定位复式匹配1"
        '
        'Button431
        '
        Me.Button431.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button431.Location = New System.Drawing.Point(385, 143)
        Me.Button431.Name = "Button431"
        Me.Button431.Size = New System.Drawing.Size(64, 20)
        Me.Button431.TabIndex = 95
        Me.Button431.Text = "去重粘贴"
        Me.Button431.UseVisualStyleBackColor = True
        '
        'Button191
        '
        Me.Button191.Location = New System.Drawing.Point(338, 192)
        Me.Button191.Name = "Button191"
        Me.Button191.Size = New System.Drawing.Size(41, 25)
        Me.Button191.TabIndex = 94
        Me.Button191.Text = "设范围"
        Me.Button191.UseVisualStyleBackColor = True
        '
        'Button169
        '
        Me.Button169.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button169.Location = New System.Drawing.Point(385, 192)
        Me.Button169.Name = "Button169"
        Me.Button169.Size = New System.Drawing.Size(65, 25)
        Me.Button169.TabIndex = 93
        Me.Button169.Text = "复制"
        Me.Button169.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(6, 194)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox35.TabIndex = 60
        Me.CheckBox35.Text = "启用"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Location = New System.Drawing.Point(54, 194)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox56.TabIndex = 59
        Me.CheckBox56.Text = "启用"
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'ComboBox17
        '
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"0", "1", "2", "3", "01", "02", "03", "12", "13", "23", "012", "013", "023", "123"})
        Me.ComboBox17.Location = New System.Drawing.Point(320, 28)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox17.TabIndex = 40
        '
        'TextBox78
        '
        Me.TextBox78.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox78.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox78.Location = New System.Drawing.Point(207, 28)
        Me.TextBox78.Multiline = True
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(68, 21)
        Me.TextBox78.TabIndex = 39
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label79.Location = New System.Drawing.Point(190, 32)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(17, 12)
        Me.Label79.TabIndex = 55
        Me.Label79.Text = "个"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label73.Location = New System.Drawing.Point(108, 196)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(29, 12)
        Me.Label73.TabIndex = 55
        Me.Label73.Text = "尾数"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown1.Location = New System.Drawing.Point(191, 192)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown1.TabIndex = 57
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown2.Location = New System.Drawing.Point(137, 192)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown2.TabIndex = 56
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label75.Location = New System.Drawing.Point(180, 196)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(11, 12)
        Me.Label75.TabIndex = 58
        Me.Label75.Text = "~"
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox52.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(120, 28)
        Me.TextBox52.Multiline = True
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(68, 21)
        Me.TextBox52.TabIndex = 39
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label78.Location = New System.Drawing.Point(103, 32)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(17, 12)
        Me.Label78.TabIndex = 55
        Me.Label78.Text = "十"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label77.Location = New System.Drawing.Point(290, 32)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(29, 12)
        Me.Label77.TabIndex = 55
        Me.Label77.Text = "范围"
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox49.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(33, 28)
        Me.TextBox49.Multiline = True
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(68, 21)
        Me.TextBox49.TabIndex = 39
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label76.Location = New System.Drawing.Point(16, 32)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(17, 12)
        Me.Label76.TabIndex = 55
        Me.Label76.Text = "百"
        '
        'Button102
        '
        Me.Button102.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button102.Location = New System.Drawing.Point(385, 117)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(50, 20)
        Me.Button102.TabIndex = 12
        Me.Button102.Text = "粘贴"
        Me.Button102.UseVisualStyleBackColor = True
        '
        'dgv多组定位复式匹配1
        '
        Me.dgv多组定位复式匹配1.AllowUserToAddRows = False
        Me.dgv多组定位复式匹配1.AllowUserToDeleteRows = False
        Me.dgv多组定位复式匹配1.AllowUserToResizeColumns = False
        Me.dgv多组定位复式匹配1.AllowUserToResizeRows = False
        Me.dgv多组定位复式匹配1.BackgroundColor = System.Drawing.Color.White
        Me.dgv多组定位复式匹配1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组定位复式匹配1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewCheckBoxColumn6})
        Me.dgv多组定位复式匹配1.EnableHeadersVisualStyles = False
        Me.dgv多组定位复式匹配1.Location = New System.Drawing.Point(6, 57)
        Me.dgv多组定位复式匹配1.Name = "dgv多组定位复式匹配1"
        Me.dgv多组定位复式匹配1.RowHeadersVisible = False
        Me.dgv多组定位复式匹配1.RowTemplate.Height = 18
        Me.dgv多组定位复式匹配1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组定位复式匹配1.Size = New System.Drawing.Size(373, 128)
        Me.dgv多组定位复式匹配1.TabIndex = 11
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn14.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn14.HeaderText = "定位复式"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn15.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn15.HeaderText = "范围"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn6.HeaderText = "启用"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        Me.DataGridViewCheckBoxColumn6.Width = 50
        '
        'Button103
        '
        Me.Button103.Location = New System.Drawing.Point(385, 97)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(50, 20)
        Me.Button103.TabIndex = 3
        Me.Button103.Text = "清空"
        Me.Button103.UseVisualStyleBackColor = True
        '
        'Button104
        '
        Me.Button104.Location = New System.Drawing.Point(385, 77)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(50, 20)
        Me.Button104.TabIndex = 2
        Me.Button104.Text = "删除"
        Me.Button104.UseVisualStyleBackColor = True
        '
        'Button105
        '
        Me.Button105.Location = New System.Drawing.Point(385, 57)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(50, 20)
        Me.Button105.TabIndex = 1
        Me.Button105.Text = "添加"
        Me.Button105.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.GroupBox2)
        Me.TabPage13.Controls.Add(Me.GroupBox51)
        Me.TabPage13.Controls.Add(Me.GroupBox50)
        Me.TabPage13.Controls.Add(Me.GroupBox49)
        Me.TabPage13.Controls.Add(Me.GroupBox37)
        Me.TabPage13.Controls.Add(Me.gb多组段组容错)
        Me.TabPage13.Controls.Add(Me.gb多组分解式容错)
        Me.TabPage13.Location = New System.Drawing.Point(4, 49)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(844, 551)
        Me.TabPage13.TabIndex = 13
        Me.TabPage13.Text = "多组两码段组容错"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button439)
        Me.GroupBox2.Controls.Add(Me.Button199)
        Me.GroupBox2.Controls.Add(Me.Button178)
        Me.GroupBox2.Controls.Add(Me.ComboBox50)
        Me.GroupBox2.Controls.Add(Me.Label126)
        Me.GroupBox2.Controls.Add(Me.TextBox73)
        Me.GroupBox2.Controls.Add(Me.Label192)
        Me.GroupBox2.Controls.Add(Me.TextBox74)
        Me.GroupBox2.Controls.Add(Me.Label193)
        Me.GroupBox2.Controls.Add(Me.TextBox87)
        Me.GroupBox2.Controls.Add(Me.CheckBox132)
        Me.GroupBox2.Controls.Add(Me.CheckBox133)
        Me.GroupBox2.Controls.Add(Me.Label196)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown70)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown71)
        Me.GroupBox2.Controls.Add(Me.Label202)
        Me.GroupBox2.Controls.Add(Me.Label203)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown72)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown73)
        Me.GroupBox2.Controls.Add(Me.Label205)
        Me.GroupBox2.Controls.Add(Me.Label206)
        Me.GroupBox2.Controls.Add(Me.dgv多组两码差进位段组)
        Me.GroupBox2.Controls.Add(Me.Button23)
        Me.GroupBox2.Controls.Add(Me.Button24)
        Me.GroupBox2.Controls.Add(Me.Button25)
        Me.GroupBox2.Controls.Add(Me.Button57)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(16, 391)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(351, 158)
        Me.GroupBox2.TabIndex = 57
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "多组两码差进位段组"
        '
        'Button439
        '
        Me.Button439.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button439.Location = New System.Drawing.Point(283, 124)
        Me.Button439.Name = "Button439"
        Me.Button439.Size = New System.Drawing.Size(64, 20)
        Me.Button439.TabIndex = 96
        Me.Button439.Text = "去重粘贴"
        Me.Button439.UseVisualStyleBackColor = True
        '
        'Button199
        '
        Me.Button199.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button199.Location = New System.Drawing.Point(162, 130)
        Me.Button199.Name = "Button199"
        Me.Button199.Size = New System.Drawing.Size(46, 20)
        Me.Button199.TabIndex = 95
        Me.Button199.Text = "设范围"
        Me.Button199.UseVisualStyleBackColor = True
        '
        'Button178
        '
        Me.Button178.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button178.Location = New System.Drawing.Point(212, 130)
        Me.Button178.Name = "Button178"
        Me.Button178.Size = New System.Drawing.Size(64, 20)
        Me.Button178.TabIndex = 94
        Me.Button178.Text = "复制"
        Me.Button178.UseVisualStyleBackColor = True
        '
        'ComboBox50
        '
        Me.ComboBox50.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "和大", "和小", "和单", "和双"})
        Me.ComboBox50.Location = New System.Drawing.Point(297, 18)
        Me.ComboBox50.Name = "ComboBox50"
        Me.ComboBox50.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox50.TabIndex = 68
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label126.Location = New System.Drawing.Point(278, 22)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(17, 12)
        Me.Label126.TabIndex = 67
        Me.Label126.Text = "差"
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox73.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox73.Location = New System.Drawing.Point(183, 17)
        Me.TextBox73.Multiline = True
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(63, 21)
        Me.TextBox73.TabIndex = 66
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label192.Location = New System.Drawing.Point(172, 21)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(11, 12)
        Me.Label192.TabIndex = 65
        Me.Label192.Text = "-"
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox74.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox74.Location = New System.Drawing.Point(109, 17)
        Me.TextBox74.Multiline = True
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(63, 21)
        Me.TextBox74.TabIndex = 64
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label193.Location = New System.Drawing.Point(98, 21)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(11, 12)
        Me.Label193.TabIndex = 63
        Me.Label193.Text = "-"
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox87.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox87.Location = New System.Drawing.Point(35, 17)
        Me.TextBox87.Multiline = True
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(63, 21)
        Me.TextBox87.TabIndex = 62
        '
        'CheckBox132
        '
        Me.CheckBox132.AutoSize = True
        Me.CheckBox132.Location = New System.Drawing.Point(162, 109)
        Me.CheckBox132.Name = "CheckBox132"
        Me.CheckBox132.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox132.TabIndex = 56
        Me.CheckBox132.Text = "不定"
        Me.CheckBox132.UseVisualStyleBackColor = True
        '
        'CheckBox133
        '
        Me.CheckBox133.AutoSize = True
        Me.CheckBox133.Location = New System.Drawing.Point(210, 109)
        Me.CheckBox133.Name = "CheckBox133"
        Me.CheckBox133.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox133.TabIndex = 55
        Me.CheckBox133.Text = "启用"
        Me.CheckBox133.UseVisualStyleBackColor = True
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label196.Location = New System.Drawing.Point(98, 135)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(11, 12)
        Me.Label196.TabIndex = 54
        Me.Label196.Text = "-"
        '
        'NumericUpDown70
        '
        Me.NumericUpDown70.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown70.Location = New System.Drawing.Point(109, 131)
        Me.NumericUpDown70.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown70.Name = "NumericUpDown70"
        Me.NumericUpDown70.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown70.TabIndex = 53
        '
        'NumericUpDown71
        '
        Me.NumericUpDown71.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown71.Location = New System.Drawing.Point(55, 131)
        Me.NumericUpDown71.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown71.Name = "NumericUpDown71"
        Me.NumericUpDown71.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown71.TabIndex = 52
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(2, 135)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(53, 12)
        Me.Label202.TabIndex = 51
        Me.Label202.Text = "赔率最小"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
    End Sub
End Class
