Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CheckBox79.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox79.TabIndex = 48
        Me.CheckBox79.Text = "胆码"
        Me.CheckBox79.UseVisualStyleBackColor = True
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.Location = New System.Drawing.Point(210, 206)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox80.TabIndex = 47
        Me.CheckBox80.Text = "拖码"
        Me.CheckBox80.UseVisualStyleBackColor = True
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label130.Location = New System.Drawing.Point(102, 208)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(11, 12)
        Me.Label130.TabIndex = 46
        Me.Label130.Text = "~"
        Me.NumericUpDown18.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown18.Location = New System.Drawing.Point(113, 204)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown18.TabIndex = 45
        Me.NumericUpDown19.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown19.Location = New System.Drawing.Point(59, 204)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown19.TabIndex = 44
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(6, 208)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(53, 12)
        Me.Label131.TabIndex = 43
        Me.Label131.Text = "定位匹配"
        Me.ComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"0", "1", "2", "3", "01", "02", "03", "12", "13", "23", "012", "013", "023", "123"})
        Me.ComboBox28.Location = New System.Drawing.Point(246, 29)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox28.TabIndex = 42
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label132.Location = New System.Drawing.Point(229, 33)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(17, 12)
        Me.Label132.TabIndex = 41
        Me.Label132.Text = "特"
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label133.Location = New System.Drawing.Point(102, 184)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(11, 12)
        Me.Label133.TabIndex = 35
        Me.Label133.Text = "~"
        Me.NumericUpDown20.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown20.Location = New System.Drawing.Point(113, 180)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown20.TabIndex = 34
        Me.NumericUpDown21.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown21.Location = New System.Drawing.Point(59, 180)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown21.TabIndex = 33
        Me.TextBox25.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox25.Location = New System.Drawing.Point(157, 29)
        Me.TextBox25.Multiline = True
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(72, 21)
        Me.TextBox25.TabIndex = 28
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(128, 33)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(29, 12)
        Me.Label134.TabIndex = 27
        Me.Label134.Text = "跨度"
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(6, 184)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(53, 12)
        Me.Label135.TabIndex = 26
        Me.Label135.Text = "传统匹配"
        Me.Button100.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button100.Location = New System.Drawing.Point(300, 123)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(50, 20)
        Me.Button100.TabIndex = 12
        Me.Button100.Text = "下一期"
        Me.Button100.UseVisualStyleBackColor = True
        Me.dgv多组不定位匹配2.AllowUserToAddRows = False
        Me.dgv多组不定位匹配2.AllowUserToDeleteRows = False
        Me.dgv多组不定位匹配2.AllowUserToResizeColumns = False
        Me.dgv多组不定位匹配2.AllowUserToResizeRows = False
        Me.dgv多组不定位匹配2.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组不定位匹配2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.dgv多组不定位匹配2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组不定位匹配2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewCheckBoxColumn5})
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组不定位匹配2.DefaultCellStyle = DataGridViewCellStyle14
        Me.dgv多组不定位匹配2.EnableHeadersVisualStyles = False
        Me.dgv多组不定位匹配2.Location = New System.Drawing.Point(6, 63)
        Me.dgv多组不定位匹配2.Name = "dgv多组不定位匹配2"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组不定位匹配2.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.dgv多组不定位匹配2.RowHeadersVisible = False
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组不定位匹配2.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.dgv多组不定位匹配2.RowTemplate.Height = 18
        Me.dgv多组不定位匹配2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组不定位匹配2.Size = New System.Drawing.Size(287, 110)
        Me.dgv多组不定位匹配2.TabIndex = 11
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn9.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn9.HeaderText = "跨度"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn10.HeaderText = "总注数"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewCheckBoxColumn5.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn5.HeaderText = "拖码"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.Width = 50
        Me.Button101.Location = New System.Drawing.Point(300, 103)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(50, 20)
        Me.Button101.TabIndex = 3
        Me.Button101.Text = " 读  取"
        Me.Button101.UseVisualStyleBackColor = True
        Me.Button118.Location = New System.Drawing.Point(300, 83)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(50, 20)
        Me.Button118.TabIndex = 2
        Me.Button118.Text = " 复  制"
        Me.Button118.UseVisualStyleBackColor = True
        Me.Button119.Location = New System.Drawing.Point(300, 63)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(50, 20)
        Me.Button119.TabIndex = 1
        Me.Button119.Text = "清  空"
        Me.Button119.UseVisualStyleBackColor = True
        Me.GroupBox29.Controls.Add(Me.CheckBox71)
        Me.GroupBox29.Controls.Add(Me.ComboBox11)
        Me.GroupBox29.Controls.Add(Me.ComboBox12)
        Me.GroupBox29.Controls.Add(Me.Button48)
        Me.GroupBox29.Controls.Add(Me.RadioButton97)
        Me.GroupBox29.Controls.Add(Me.RadioButton98)
        Me.GroupBox29.Controls.Add(Me.Label66)
        Me.GroupBox29.Controls.Add(Me.Label67)
        Me.GroupBox29.Location = New System.Drawing.Point(16, 6)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(747, 50)
        Me.GroupBox29.TabIndex = 49
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "设  置"
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Location = New System.Drawing.Point(238, 21)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox71.TabIndex = 31
        Me.CheckBox71.Text = "移位匹配"
        Me.CheckBox71.UseVisualStyleBackColor = True
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox11.Location = New System.Drawing.Point(149, 19)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox11.TabIndex = 30
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox12.Location = New System.Drawing.Point(90, 19)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox12.TabIndex = 29
        Me.Button48.Location = New System.Drawing.Point(577, 13)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(86, 33)
        Me.Button48.TabIndex = 27
        Me.Button48.Text = "返  回"
        Me.Button48.UseVisualStyleBackColor = True
        Me.RadioButton97.AutoSize = True
        Me.RadioButton97.Location = New System.Drawing.Point(419, 21)
        Me.RadioButton97.Name = "RadioButton97"
        Me.RadioButton97.Size = New System.Drawing.Size(143, 16)
        Me.RadioButton97.TabIndex = 26
        Me.RadioButton97.Text = "独胆降序（000到100）"
        Me.RadioButton97.UseVisualStyleBackColor = True
        Me.RadioButton98.AutoSize = True
        Me.RadioButton98.Checked = True
        Me.RadioButton98.Location = New System.Drawing.Point(312, 21)
        Me.RadioButton98.Name = "RadioButton98"
        Me.RadioButton98.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton98.TabIndex = 25
        Me.RadioButton98.TabStop = True
        Me.RadioButton98.Text = "单位号和降序"
        Me.RadioButton98.UseVisualStyleBackColor = True
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label66.Location = New System.Drawing.Point(138, 23)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(11, 12)
        Me.Label66.TabIndex = 24
        Me.Label66.Text = "~"
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label67.Location = New System.Drawing.Point(13, 23)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(77, 12)
        Me.Label67.TabIndex = 21
        Me.Label67.Text = "内部区间设置"
        Me.gb多组胆码容错.Controls.Add(Me.Button423)
        Me.gb多组胆码容错.Controls.Add(Me.Button183)
        Me.gb多组胆码容错.Controls.Add(Me.Button70)
        Me.gb多组胆码容错.Controls.Add(Me.CheckBox77)
        Me.gb多组胆码容错.Controls.Add(Me.CheckBox76)
        Me.gb多组胆码容错.Controls.Add(Me.CheckBox75)
        Me.gb多组胆码容错.Controls.Add(Me.Label87)
        Me.gb多组胆码容错.Controls.Add(Me.NumericUpDown16)
        Me.gb多组胆码容错.Controls.Add(Me.NumericUpDown17)
        Me.gb多组胆码容错.Controls.Add(Me.Label88)
        Me.gb多组胆码容错.Controls.Add(Me.ComboBox21)
        Me.gb多组胆码容错.Controls.Add(Me.Label63)
        Me.gb多组胆码容错.Controls.Add(Me.Label85)
        Me.gb多组胆码容错.Controls.Add(Me.NumericUpDown28)
        Me.gb多组胆码容错.Controls.Add(Me.NumericUpDown29)
        Me.gb多组胆码容错.Controls.Add(Me.TextBox28)
        Me.gb多组胆码容错.Controls.Add(Me.Label86)
        Me.gb多组胆码容错.Controls.Add(Me.Label84)
        Me.gb多组胆码容错.Controls.Add(Me.Button35)
        Me.gb多组胆码容错.Controls.Add(Me.dgv多组不定位匹配1)
        Me.gb多组胆码容错.Controls.Add(Me.Button36)
        Me.gb多组胆码容错.Controls.Add(Me.Button37)
        Me.gb多组胆码容错.Controls.Add(Me.Button38)
        Me.gb多组胆码容错.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.gb多组胆码容错.Location = New System.Drawing.Point(16, 68)
        Me.gb多组胆码容错.Name = "gb多组胆码容错"
        Me.gb多组胆码容错.Size = New System.Drawing.Size(367, 228)
        Me.gb多组胆码容错.TabIndex = 48
        Me.gb多组胆码容错.TabStop = False
        Me.gb多组胆码容错.Text = "多组不定位匹配"
        Me.Button423.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button423.Location = New System.Drawing.Point(300, 143)
        Me.Button423.Name = "Button423"
        Me.Button423.Size = New System.Drawing.Size(64, 20)
        Me.Button423.TabIndex = 95
        Me.Button423.Text = "集合重定"
        Me.Button423.UseVisualStyleBackColor = True
        Me.Button183.Location = New System.Drawing.Point(238, 176)
        Me.Button183.Name = "Button183"
        Me.Button183.Size = New System.Drawing.Size(41, 25)
        Me.Button183.TabIndex = 94
        Me.Button183.Text = "推算"
        Me.Button183.UseVisualStyleBackColor = True
        Me.Button70.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button70.Location = New System.Drawing.Point(285, 176)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(65, 25)
        Me.Button70.TabIndex = 93
        Me.Button70.Text = "不定位匹配"
        Me.Button70.UseVisualStyleBackColor = True
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Location = New System.Drawing.Point(258, 205)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox77.TabIndex = 49
        Me.CheckBox77.Text = "拖码"
        Me.CheckBox77.UseVisualStyleBackColor = True
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Location = New System.Drawing.Point(162, 205)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox76.TabIndex = 48
        Me.CheckBox76.Text = "胆码"
        Me.CheckBox76.UseVisualStyleBackColor = True
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Location = New System.Drawing.Point(210, 205)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox75.TabIndex = 47
        Me.CheckBox75.Text = "拖码"
        Me.CheckBox75.UseVisualStyleBackColor = True
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label87.Location = New System.Drawing.Point(102, 207)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(11, 12)
        Me.Label87.TabIndex = 46
        Me.Label87.Text = "~"
        Me.NumericUpDown16.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown16.Location = New System.Drawing.Point(113, 203)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown16.TabIndex = 45
        Me.NumericUpDown17.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown17.Location = New System.Drawing.Point(59, 203)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown17.TabIndex = 44
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(6, 207)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(53, 12)
        Me.Label88.TabIndex = 43
        Me.Label88.Text = "定位匹配"
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"0", "1", "2", "3", "01", "02", "03", "12", "13", "23", "012", "013", "023", "123"})
        Me.ComboBox21.Location = New System.Drawing.Point(246, 29)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox21.TabIndex = 42
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
    End Sub

End Class
