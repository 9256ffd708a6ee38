Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CheckBox104.Location = New System.Drawing.Point(56, 154)
        Me.CheckBox104.Name = "CheckBox104"
        Me.CheckBox104.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox104.TabIndex = 72
        Me.CheckBox104.Text = "尾数"
        Me.CheckBox104.UseVisualStyleBackColor = True
        '
        'ComboBox43
        '
        Me.ComboBox43.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "12", "13", "23", "10", "11", "12", "13"})
        Me.ComboBox43.Location = New System.Drawing.Point(312, 23)
        Me.ComboBox43.Name = "ComboBox43"
        Me.ComboBox43.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox43.TabIndex = 71
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox54.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(227, 23)
        Me.TextBox54.Multiline = True
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(68, 21)
        Me.TextBox54.TabIndex = 64
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label111.Location = New System.Drawing.Point(198, 27)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(29, 12)
        Me.Label111.TabIndex = 69
        Me.Label111.Text = "差值"
        '
        'TextBox61
        '
        Me.TextBox61.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox61.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(130, 23)
        Me.TextBox61.Multiline = True
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(68, 21)
        Me.TextBox61.TabIndex = 63
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label112.Location = New System.Drawing.Point(101, 27)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(29, 12)
        Me.Label112.TabIndex = 67
        Me.Label112.Text = "和值"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label113.Location = New System.Drawing.Point(176, 156)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(11, 12)
        Me.Label113.TabIndex = 66
        Me.Label113.Text = "-"
        '
        'NumericUpDown52
        '
        Me.NumericUpDown52.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown52.Location = New System.Drawing.Point(187, 152)
        Me.NumericUpDown52.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown52.Name = "NumericUpDown52"
        Me.NumericUpDown52.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown52.TabIndex = 65
        '
        'NumericUpDown53
        '
        Me.NumericUpDown53.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown53.Location = New System.Drawing.Point(133, 152)
        Me.NumericUpDown53.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown53.Name = "NumericUpDown53"
        Me.NumericUpDown53.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown53.TabIndex = 64
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label114.Location = New System.Drawing.Point(295, 28)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(17, 12)
        Me.Label114.TabIndex = 63
        Me.Label114.Text = "期"
        '
        'TextBox62
        '
        Me.TextBox62.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox62.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox62.Location = New System.Drawing.Point(33, 23)
        Me.TextBox62.Multiline = True
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(68, 21)
        Me.TextBox62.TabIndex = 62
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label127.Location = New System.Drawing.Point(4, 27)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(29, 12)
        Me.Label127.TabIndex = 61
        Me.Label127.Text = "跨度"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label157.Location = New System.Drawing.Point(104, 156)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(29, 12)
        Me.Label157.TabIndex = 60
        Me.Label157.Text = "尾数"
        '
        'Button55
        '
        Me.Button55.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button55.Location = New System.Drawing.Point(312, 109)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(50, 20)
        Me.Button55.TabIndex = 59
        Me.Button55.Text = "清选"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'dgv多组定位两码合匹配
        '
        Me.dgv多组定位两码合匹配.AllowUserToAddRows = False
        Me.dgv多组定位两码合匹配.AllowUserToDeleteRows = False
        Me.dgv多组定位两码合匹配.AllowUserToResizeColumns = False
        Me.dgv多组定位两码合匹配.AllowUserToResizeRows = False
        Me.dgv多组定位两码合匹配.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv多组定位两码合匹配.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组定位两码合匹配.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.dgv多组定位两码合匹配.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组定位两码合匹配.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn25, Me.DataGridViewCheckBoxColumn8})
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组定位两码合匹配.DefaultCellStyle = DataGridViewCellStyle22
        Me.dgv多组定位两码合匹配.EnableHeadersVisualStyles = False
        Me.dgv多组定位两码合匹配.Location = New System.Drawing.Point(6, 49)
        Me.dgv多组定位两码合匹配.Name = "dgv多组定位两码合匹配"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组定位两码合匹配.RowHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.dgv多组定位两码合匹配.RowHeadersVisible = False
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组定位两码合匹配.RowsDefaultCellStyle = DataGridViewCellStyle24
        Me.dgv多组定位两码合匹配.RowTemplate.Height = 18
        Me.dgv多组定位两码合匹配.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组定位两码合匹配.Size = New System.Drawing.Size(300, 100)
        Me.dgv多组定位两码合匹配.TabIndex = 58
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn22.HeaderText = "选定的业务"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn25.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn25.HeaderText = "定位"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn25.Width = 60
        '
        'DataGridViewCheckBoxColumn8
        '
        Me.DataGridViewCheckBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn8.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn8.HeaderText = "尾数"
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        Me.DataGridViewCheckBoxColumn8.Width = 40
        '
        'Button116
        '
        Me.Button116.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button116.Location = New System.Drawing.Point(312, 89)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(50, 20)
        Me.Button116.TabIndex = 57
        Me.Button116.Text = "全不选"
        Me.Button116.UseVisualStyleBackColor = True
        '
        'Button117
        '
        Me.Button117.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button117.Location = New System.Drawing.Point(312, 69)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(50, 20)
        Me.Button117.TabIndex = 56
        Me.Button117.Text = "全选"
        Me.Button117.UseVisualStyleBackColor = True
        '
        'Button144
        '
        Me.Button144.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button144.Location = New System.Drawing.Point(312, 49)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(50, 20)
        Me.Button144.TabIndex = 55
        Me.Button144.Text = "增加"
        Me.Button144.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.CheckBox69)
        Me.GroupBox13.Controls.Add(Me.ComboBox7)
        Me.GroupBox13.Controls.Add(Me.ComboBox8)
        Me.GroupBox13.Controls.Add(Me.Button46)
        Me.GroupBox13.Controls.Add(Me.RadioButton91)
        Me.GroupBox13.Controls.Add(Me.RadioButton92)
        Me.GroupBox13.Controls.Add(Me.Label25)
        Me.GroupBox13.Controls.Add(Me.Label37)
        Me.GroupBox13.Location = New System.Drawing.Point(16, 6)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(778, 50)
        Me.GroupBox13.TabIndex = 53
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "设置范围"
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Location = New System.Drawing.Point(238, 21)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox69.TabIndex = 31
        Me.CheckBox69.Text = "判最大值"
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox7.Location = New System.Drawing.Point(149, 19)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox7.TabIndex = 30
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox8.Location = New System.Drawing.Point(90, 19)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox8.TabIndex = 29
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(577, 13)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(86, 33)
        Me.Button46.TabIndex = 27
        Me.Button46.Text = "清选重来"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'RadioButton91
        '
        Me.RadioButton91.AutoSize = True
        Me.RadioButton91.Location = New System.Drawing.Point(419, 21)
        Me.RadioButton91.Name = "RadioButton91"
        Me.RadioButton91.Size = New System.Drawing.Size(143, 16)
        Me.RadioButton91.TabIndex = 26
        Me.RadioButton91.Text = "以定位差值校对为准"
        Me.RadioButton91.UseVisualStyleBackColor = True
        '
        'RadioButton92
        '
        Me.RadioButton92.AutoSize = True
        Me.RadioButton92.Checked = True
        Me.RadioButton92.Location = New System.Drawing.Point(312, 21)
        Me.RadioButton92.Name = "RadioButton92"
        Me.RadioButton92.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton92.TabIndex = 25
        Me.RadioButton92.TabStop = True
        Me.RadioButton92.Text = "以数字断号为准"
        Me.RadioButton92.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.Location = New System.Drawing.Point(138, 23)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(11, 12)
        Me.Label25.TabIndex = 24
        Me.Label25.Text = "-"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label37.Location = New System.Drawing.Point(13, 23)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(77, 12)
        Me.Label37.TabIndex = 21
        Me.Label37.Text = "定位断号包括"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Panel14)
        Me.GroupBox24.Controls.Add(Me.Panel22)
        Me.GroupBox24.Controls.Add(Me.Panel20)
        Me.GroupBox24.Location = New System.Drawing.Point(16, 62)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(388, 111)
        Me.GroupBox24.TabIndex = 51
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "设置定位断腰及尾数组数"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.RadioButton88)
        Me.Panel14.Controls.Add(Me.Label27)
        Me.Panel14.Controls.Add(Me.RadioButton87)
        Me.Panel14.Controls.Add(Me.TextBox39)
        Me.Panel14.Controls.Add(Me.CheckBox49)
        Me.Panel14.Location = New System.Drawing.Point(8, 45)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(377, 28)
        Me.Panel14.TabIndex = 57
        '
        'RadioButton88
        '
        Me.RadioButton88.AutoSize = True
        Me.RadioButton88.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton88.Location = New System.Drawing.Point(250, 7)
        Me.RadioButton88.Name = "RadioButton88"
        Me.RadioButton88.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton88.TabIndex = 18
        Me.RadioButton88.Text = "小"
        Me.RadioButton88.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(7, 9)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 12)
        Me.Label27.TabIndex = 16
        Me.Label27.Text = "定位4"
        '
        'RadioButton87
        '
        Me.RadioButton87.AutoSize = True
        Me.RadioButton87.Checked = True
        Me.RadioButton87.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton87.Location = New System.Drawing.Point(285, 7)
        Me.RadioButton87.Name = "RadioButton87"
        Me.RadioButton87.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton87.TabIndex = 19
        Me.RadioButton87.TabStop = True
        Me.RadioButton87.Text = "大"
        Me.RadioButton87.UseVisualStyleBackColor = True
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox39.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(48, 5)
        Me.TextBox39.Multiline = True
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(202, 21)
        Me.TextBox39.TabIndex = 17
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Checked = True
        Me.CheckBox49.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox49.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox49.Location = New System.Drawing.Point(320, 7)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox49.TabIndex = 20
        Me.CheckBox49.Text = "尾数"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.RadioButton90)
        Me.Panel22.Controls.Add(Me.RadioButton89)
        Me.Panel22.Controls.Add(Me.TextBox40)
        Me.Panel22.Controls.Add(Me.CheckBox50)
        Me.Panel22.Controls.Add(Me.Label36)
        Me.Panel22.Location = New System.Drawing.Point(8, 73)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(377, 28)
        Me.Panel22.TabIndex = 58
        '
        'RadioButton90
        '
        Me.RadioButton90.AutoSize = True
        Me.RadioButton90.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton90.Location = New System.Drawing.Point(250, 6)
        Me.RadioButton90.Name = "RadioButton90"
        Me.RadioButton90.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton90.TabIndex = 23
        Me.RadioButton90.Text = "小"
        Me.RadioButton90.UseVisualStyleBackColor = True
        '
        'RadioButton89
        '
        Me.RadioButton89.AutoSize = True
        Me.RadioButton89.Checked = True
        Me.RadioButton89.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton89.Location = New System.Drawing.Point(285, 6)
        Me.RadioButton89.Name = "RadioButton89"
        Me.RadioButton89.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton89.TabIndex = 24
        Me.RadioButton89.TabStop = True
        Me.RadioButton89.Text = "大"
        Me.RadioButton89.UseVisualStyleBackColor = True
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox40.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(48, 4)
        Me.TextBox40.Multiline = True
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(202, 21)
        Me.TextBox40.TabIndex = 22
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Checked = True
        Me.CheckBox50.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox50.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox50.Location = New System.Drawing.Point(320, 6)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox50.TabIndex = 25
        Me.CheckBox50.Text = "尾数"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(7, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(41, 12)
        Me.Label36.TabIndex = 21
        Me.Label36.Text = "定位5"
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.RadioButton86)
        Me.Panel20.Controls.Add(Me.RadioButton85)
        Me.Panel20.Controls.Add(Me.Label26)
        Me.Panel20.Controls.Add(Me.TextBox38)
        Me.Panel20.Controls.Add(Me.CheckBox48)
        Me.Panel20.Location = New System.Drawing.Point(8, 17)
        Me.Panel20.Name = "Panel20"
    End Sub
End Class
