Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'GroupBox31
        '
        Me.GroupBox31.Location = New System.Drawing.Point(16, 6)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(747, 50)
        Me.GroupBox31.TabIndex = 51
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "多码合仓"
        '
        'CheckBox72
        '
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Location = New System.Drawing.Point(238, 21)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox72.TabIndex = 31
        Me.CheckBox72.Text = "多码合仓"
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"10 ", "0 ", "1 ", "2 ", "3 ", "4 ", "5 ", "6 ", "7 ", "8 ", "9 ", "11 ", "12 ", "13 ", "14 ", "15 ", "16 ", "17 ", "18 ", "19 ", "20 ", "21 ", "22 ", "23 ", "24 ", "25 ", "26 ", "27 ", "28 ", "29 ", "30 ", "31 ", "32 ", "33 ", "34 ", "35 ", "36 ", "37 ", "38 ", "39 ", "40 ", "41 ", "42 ", "43 ", "44 ", "45 ", "46 ", "47 ", "48 ", "49 ", "50 ", "51 ", "52 ", "53 ", "54 ", "55 ", "56 ", "57 ", "58 ", "59 ", "60 ", "61 ", "62 ", "63 ", "64 ", "65 ", "66 ", "67 ", "68 ", "69 ", "70 ", "71 ", "72 ", "73 ", "74 ", "75 ", "76 ", "77 ", "78 ", "79 ", "80 ", "81 ", "82 ", "83 ", "84 ", "85 ", "86 ", "87 ", "88 ", "89 ", "90 ", "91 ", "92 ", "93 ", "94 ", "95 ", "96 ", "97 ", "98 ", "99 ", "100 "})
        Me.ComboBox13.Location = New System.Drawing.Point(149, 19)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox13.TabIndex = 30
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"10 ", "0 ", "1 ", "2 ", "3 ", "4 ", "5 ", "6 ", "7 ", "8 ", "9 ", "11 ", "12 ", "13 ", "14 ", "15 ", "16 ", "17 ", "18 ", "19 ", "20 ", "21 ", "22 ", "23 ", "24 ", "25 ", "26 ", "27 ", "28 ", "29 ", "30 ", "31 ", "32 ", "33 ", "34 ", "35 ", "36 ", "37 ", "38 ", "39 ", "40 ", "41 ", "42 ", "43 ", "44 ", "45 ", "46 ", "47 ", "48 ", "49 ", "50 ", "51 ", "52 ", "53 ", "54 ", "55 ", "56 ", "57 ", "58 ", "59 ", "60 ", "61 ", "62 ", "63 ", "64 ", "65 ", "66 ", "67 ", "68 ", "69 ", "70 ", "71 ", "72 ", "73 ", "74 ", "75 ", "76 ", "77 ", "78 ", "79 ", "80 ", "81 ", "82 ", "83 ", "84 ", "85 ", "86 ", "87 ", "88 ", "89 ", "90 ", "91 ", "92 ", "93 ", "94 ", "95 ", "96 ", "97 ", "98 ", "99 ", "100 "})
        Me.ComboBox14.Location = New System.Drawing.Point(90, 19)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox14.TabIndex = 29
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(577, 13)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(86, 33)
        Me.Button52.TabIndex = 27
        Me.Button52.Text = "开始执行"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'RadioButton99
        '
        Me.RadioButton99.AutoSize = True
        Me.RadioButton99.Location = New System.Drawing.Point(419, 21)
        Me.RadioButton99.Name = "RadioButton99"
        Me.RadioButton99.Size = New System.Drawing.Size(143, 16)
        Me.RadioButton99.TabIndex = 26
        Me.RadioButton99.Text = "多个~多个[随机合仓]"
        Me.RadioButton99.UseVisualStyleBackColor = True
        '
        'RadioButton100
        '
        Me.RadioButton100.AutoSize = True
        Me.RadioButton100.Checked = True
        Me.RadioButton100.Location = New System.Drawing.Point(312, 21)
        Me.RadioButton100.Name = "RadioButton100"
        Me.RadioButton100.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton100.TabIndex = 25
        Me.RadioButton100.TabStop = True
        Me.RadioButton100.Text = "N个~N个合仓"
        Me.RadioButton100.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label68.Location = New System.Drawing.Point(138, 23)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(11, 12)
        Me.Label68.TabIndex = 24
        Me.Label68.Text = "~"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label69.Location = New System.Drawing.Point(13, 23)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(77, 12)
        Me.Label69.TabIndex = 21
        Me.Label69.Text = "循环合仓数量"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox40)
        Me.TabPage6.Controls.Add(Me.GroupBox5)
        Me.TabPage6.Controls.Add(Me.GroupBox36)
        Me.TabPage6.Controls.Add(Me.GroupBox33)
        Me.TabPage6.Controls.Add(Me.GroupBox32)
        Me.TabPage6.Location = New System.Drawing.Point(4, 49)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(844, 551)
        Me.TabPage6.TabIndex = 12
        Me.TabPage6.Text = "分仓"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.Button432)
        Me.GroupBox40.Controls.Add(Me.Button192)
        Me.GroupBox40.Controls.Add(Me.Button170)
        Me.GroupBox40.Controls.Add(Me.CheckBox84)
        Me.GroupBox40.Controls.Add(Me.CheckBox85)
        Me.GroupBox40.Controls.Add(Me.CheckBox86)
        Me.GroupBox40.Controls.Add(Me.Label144)
        Me.GroupBox40.Controls.Add(Me.NumericUpDown26)
        Me.GroupBox40.Controls.Add(Me.NumericUpDown27)
        Me.GroupBox40.Controls.Add(Me.Label145)
        Me.GroupBox40.Controls.Add(Me.ComboBox32)
        Me.GroupBox40.Controls.Add(Me.Label146)
        Me.GroupBox40.Controls.Add(Me.Label147)
        Me.GroupBox40.Controls.Add(Me.NumericUpDown30)
        Me.GroupBox40.Controls.Add(Me.NumericUpDown31)
        Me.GroupBox40.Controls.Add(Me.TextBox89)
        Me.GroupBox40.Controls.Add(Me.Label148)
        Me.GroupBox40.Controls.Add(Me.Label149)
        Me.GroupBox40.Controls.Add(Me.Button124)
        Me.GroupBox40.Controls.Add(Me.dgv多组两码合)
        Me.GroupBox40.Controls.Add(Me.Button125)
        Me.GroupBox40.Controls.Add(Me.Button126)
        Me.GroupBox40.Controls.Add(Me.Button127)
        Me.GroupBox40.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox40.Location = New System.Drawing.Point(478, 71)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(363, 224)
        Me.GroupBox40.TabIndex = 52
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "单码不发不合仓"
        '
        'Button432
        '
        Me.Button432.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button432.Location = New System.Drawing.Point(298, 140)
        Me.Button432.Name = "Button432"
        Me.Button432.Size = New System.Drawing.Size(64, 20)
        Me.Button432.TabIndex = 95
        Me.Button432.Text = "清空表格"
        Me.Button432.UseVisualStyleBackColor = True
        '
        'Button192
        '
        Me.Button192.Location = New System.Drawing.Point(238, 171)
        Me.Button192.Name = "Button192"
        Me.Button192.Size = New System.Drawing.Size(41, 25)
        Me.Button192.TabIndex = 94
        Me.Button192.Text = "删除"
        Me.Button192.UseVisualStyleBackColor = True
        '
        'Button170
        '
        Me.Button170.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button170.Location = New System.Drawing.Point(285, 171)
        Me.Button170.Name = "Button170"
        Me.Button170.Size = New System.Drawing.Size(65, 25)
        Me.Button170.TabIndex = 93
        Me.Button170.Text = "添加/修改"
        Me.Button170.UseVisualStyleBackColor = True
        '
        'CheckBox84
        '
        Me.CheckBox84.AutoSize = True
        Me.CheckBox84.Location = New System.Drawing.Point(258, 199)
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox84.TabIndex = 49
        Me.CheckBox84.Text = "合I仓"
        Me.CheckBox84.UseVisualStyleBackColor = True
        '
        'CheckBox85
        '
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.Location = New System.Drawing.Point(162, 199)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox85.TabIndex = 48
        Me.CheckBox85.Text = "合C仓"
        Me.CheckBox85.UseVisualStyleBackColor = True
        '
        'CheckBox86
        '
        Me.CheckBox86.AutoSize = True
        Me.CheckBox86.Location = New System.Drawing.Point(210, 199)
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox86.TabIndex = 47
        Me.CheckBox86.Text = "选择"
        Me.CheckBox86.UseVisualStyleBackColor = True
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label144.Location = New System.Drawing.Point(102, 201)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(11, 12)
        Me.Label144.TabIndex = 46
        Me.Label144.Text = "~"
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown26.Location = New System.Drawing.Point(113, 197)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown26.TabIndex = 45
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown27.Location = New System.Drawing.Point(59, 197)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown27.TabIndex = 44
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(6, 201)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(53, 12)
        Me.Label145.TabIndex = 43
        Me.Label145.Text = "添加到："
        '
        'ComboBox32
        '
        Me.ComboBox32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {"10 ", "0 ", "1 ", "2 ", "D", "包", "铁", "12 ", "13 ", "23 ", "BC", "BD", "CD", "全仓"})
        Me.ComboBox32.Location = New System.Drawing.Point(246, 23)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox32.TabIndex = 42
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label146.Location = New System.Drawing.Point(229, 27)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(17, 12)
        Me.Label146.TabIndex = 41
        Me.Label146.Text = "仓:"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label147.Location = New System.Drawing.Point(102, 177)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(11, 12)
        Me.Label147.TabIndex = 35
        Me.Label147.Text = "~"
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown30.Location = New System.Drawing.Point(113, 173)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown30.TabIndex = 34
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown31.Location = New System.Drawing.Point(59, 173)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown31.TabIndex = 33
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox89.Location = New System.Drawing.Point(157, 23)
        Me.TextBox89.Multiline = True
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(72, 21)
        Me.TextBox89.TabIndex = 28
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(116, 27)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(41, 12)
        Me.Label148.TabIndex = 27
        Me.Label148.Text = "批量设"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(6, 177)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(53, 12)
        Me.Label149.TabIndex = 26
        Me.Label149.Text = "添加从："
        '
        'Button124
        '
        Me.Button124.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button124.Location = New System.Drawing.Point(298, 117)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(50, 20)
        Me.Button124.TabIndex = 12
        Me.Button124.Text = "全删"
        Me.Button124.UseVisualStyleBackColor = True
        '
        'dgv多组两码合
        '
        Me.dgv多组两码合.AllowUserToAddRows = False
        Me.dgv多组两码合.AllowUserToDeleteRows = False
        Me.dgv多组两码合.AllowUserToResizeColumns = False
        Me.dgv多组两码合.AllowUserToResizeRows = False
        Me.dgv多组两码合.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle66.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle66.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle66.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle66.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle66.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle66.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码合.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle66
        Me.dgv多组两码合.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码合.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewCheckBoxColumn11})
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle67.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle67.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle67.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle67.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle67.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle67.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组两码合.DefaultCellStyle = DataGridViewCellStyle67
        Me.dgv多组两码合.EnableHeadersVisualStyles = False
        Me.dgv多组两码合.Location = New System.Drawing.Point(6, 57)
        Me.dgv多组两码合.Name = "dgv多组两码合"
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle68.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle68.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle68.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle68.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle68.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle68.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码合.RowHeadersDefaultCellStyle = DataGridViewCellStyle68
        Me.dgv多组两码合.RowHeadersVisible = False
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle69.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle69.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组两码合.RowsDefaultCellStyle = DataGridViewCellStyle69
        Me.dgv多组两码合.RowTemplate.Height = 18
        Me.dgv多组两码合.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码合.Size = New System.Drawing.Size(287, 110)
        Me.dgv多组两码合.TabIndex = 11
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn35.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn35.HeaderText = "批量设"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn36.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn36.HeaderText = "合并到"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn11
        '
        Me.DataGridViewCheckBoxColumn11.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn11.HeaderText = "选择"
        Me.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        Me.DataGridViewCheckBoxColumn11.Width = 50
        '
        'Button125
        '
        Me.Button125.Location = New System.Drawing.Point(298, 97)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(50, 20)
        Me.Button125.TabIndex = 3
        Me.Button125.Text = "删除"
        Me.Button125.UseVisualStyleBackColor = True
        '
        'Button126
        '
        Me.Button126.Location = New System.Drawing.Point(298, 77)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(50, 20)
        Me.Button126.TabIndex = 2
        Me.Button126.Text = "上移"
        Me.Button126.UseVisualStyleBackColor = True
        '
        'Button127
        '
        Me.Button127.Location = New System.Drawing.Point(298, 57)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(50, 20)
        Me.Button127.TabIndex = 1
        Me.Button127.Text = "下移"
        Me.Button127.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button433)
        Me.GroupBox5.Controls.Add(Me.Button194)
        Me.GroupBox5.Controls.Add(Me.Button172)
        Me.GroupBox5.Controls.Add(Me.CheckBox134)
        Me.GroupBox5.Controls.Add(Me.CheckBox135)
        Me.GroupBox5.Controls.Add(Me.CheckBox136)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown74)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown75)
        Me.GroupBox5.Controls.Add(Me.Label55)
        Me.GroupBox5.Controls.Add(Me.ComboBox19)
        Me.GroupBox5.Controls.Add(Me.Label56)
        Me.GroupBox5.Controls.Add(Me.Label57)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown76)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown77)
        Me.GroupBox5.Controls.Add(Me.TextBox95)
        Me.GroupBox5.Controls.Add(Me.Label90)
        Me.GroupBox5.Controls.Add(Me.Label95)
        Me.GroupBox5.Controls.Add(Me.Button43)
        Me.GroupBox5.Controls.Add(Me.dgv多组两码合1)
        Me.GroupBox5.Controls.Add(Me.Button59)
        Me.GroupBox5.Controls.Add(Me.Button60)
        Me.GroupBox5.Controls.Add(Me.Button61)
        Me.GroupBox5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(478, 301)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(362, 225)
        Me.GroupBox5.TabIndex = 54
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "多SKU不发不合仓"
        '
        'Button433
        '
        Me.Button433.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button433.Location = New System.Drawing.Point(298, 137)
        Me.Button433.Name = "Button433"
        Me.Button433.Size = New System.Drawing.Size(64, 20)
        Me.Button433.TabIndex = 95
        Me.Button433.Text = "清空表格"
        Me.Button433.UseVisualStyleBackColor = True
        '
        'Button194
        '
        Me.Button194.Location = New System.Drawing.Point(238, 168)
        Me.Button194.Name = "Button194"
        Me.Button194.Size = New System.Drawing.Size(41, 25)
        Me.Button194.TabIndex = 94
        Me.Button194.Text = "删除"
        Me.Button194.UseVisualStyleBackColor = True
        '
        'Button172
        '
        Me.Button172.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button172.Location = New System.Drawing.Point(285, 168)
        Me.Button172.Name = "Button172"
        Me.Button172.Size = New System.Drawing.Size(65, 25)
        Me.Button172.TabIndex = 93
        Me.Button172.Text = "添加/修改"
        Me.Button172.UseVisualStyleBackColor = True
        '
        'CheckBox134
        '
        Me.CheckBox134.AutoSize = True
        Me.CheckBox134.Location = New System.Drawing.Point(258, 199)
        Me.CheckBox134.Name = "CheckBox134"
        Me.CheckBox134.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox134.TabIndex = 49
        Me.CheckBox134.Text = "合I仓"
        Me.CheckBox134.UseVisualStyleBackColor = True
        '
        'CheckBox135
        '
        Me.CheckBox135.AutoSize = True
        Me.CheckBox135.Location = New System.Drawing.Point(162, 199)
        Me.CheckBox135.Name = "CheckBox135"
        Me.CheckBox135.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox135.TabIndex = 48
        Me.CheckBox135.Text = "合C仓"
        Me.CheckBox135.UseVisualStyleBackColor = True
        '
        'CheckBox136
        '
        Me.CheckBox136.AutoSize = True
    End Sub
End Class
