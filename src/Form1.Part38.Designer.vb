Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart38()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.NumericUpDown264.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label464
        '
        Me.Label464.AutoSize = True
        Me.Label464.Location = New System.Drawing.Point(64, 25)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(11, 12)
        Me.Label464.TabIndex = 13
        Me.Label464.Text = "-"
        '
        'Label465
        '
        Me.Label465.AutoSize = True
        Me.Label465.Location = New System.Drawing.Point(6, 25)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(29, 12)
        Me.Label465.TabIndex = 12
        Me.Label465.Text = "长度"
        '
        'GroupBox120
        '
        Me.GroupBox120.Controls.Add(Me.CheckBox176)
        Me.GroupBox120.Controls.Add(Me.CheckBox177)
        Me.GroupBox120.Controls.Add(Me.ComboBox29)
        Me.GroupBox120.Controls.Add(Me.Label324)
        Me.GroupBox120.Controls.Add(Me.Label328)
        Me.GroupBox120.Controls.Add(Me.Label329)
        Me.GroupBox120.Controls.Add(Me.NumericUpDown164)
        Me.GroupBox120.Controls.Add(Me.Label330)
        Me.GroupBox120.Controls.Add(Me.Button315)
        Me.GroupBox120.Controls.Add(Me.Label331)
        Me.GroupBox120.Controls.Add(Me.Label332)
        Me.GroupBox120.Controls.Add(Me.Label333)
        Me.GroupBox120.Controls.Add(Me.Label334)
        Me.GroupBox120.Controls.Add(Me.NumericUpDown165)
        Me.GroupBox120.Controls.Add(Me.NumericUpDown166)
        Me.GroupBox120.Controls.Add(Me.Label335)
        Me.GroupBox120.Controls.Add(Me.NumericUpDown167)
        Me.GroupBox120.Controls.Add(Me.NumericUpDown168)
        Me.GroupBox120.Controls.Add(Me.NumericUpDown169)
        Me.GroupBox120.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox120.Name = "GroupBox120"
        Me.GroupBox120.Size = New System.Drawing.Size(821, 44)
        Me.GroupBox120.TabIndex = 54
        Me.GroupBox120.TabStop = False
        Me.GroupBox120.Text = "查号方案"
        '
        'CheckBox176
        '
        Me.CheckBox176.AutoSize = True
        Me.CheckBox176.Location = New System.Drawing.Point(667, 16)
        Me.CheckBox176.Name = "CheckBox176"
        Me.CheckBox176.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox176.TabIndex = 70
        Me.CheckBox176.Text = "是否过滤"
        Me.CheckBox176.UseVisualStyleBackColor = True
        '
        'CheckBox177
        '
        Me.CheckBox177.AutoSize = True
        Me.CheckBox177.Location = New System.Drawing.Point(619, 16)
        Me.CheckBox177.Name = "CheckBox177"
        Me.CheckBox177.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox177.TabIndex = 69
        Me.CheckBox177.Text = "启用"
        Me.CheckBox177.UseVisualStyleBackColor = True
        '
        'ComboBox29
        '
        Me.ComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126"})
        Me.ComboBox29.Location = New System.Drawing.Point(547, 14)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(64, 20)
        Me.ComboBox29.TabIndex = 68
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Location = New System.Drawing.Point(530, 18)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(17, 12)
        Me.Label324.TabIndex = 67
        Me.Label324.Text = "日"
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Location = New System.Drawing.Point(401, 18)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(17, 12)
        Me.Label328.TabIndex = 66
        Me.Label328.Text = "月"
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Location = New System.Drawing.Point(513, 18)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(17, 12)
        Me.Label329.TabIndex = 65
        Me.Label329.Text = "时"
        '
        'NumericUpDown164
        '
        Me.NumericUpDown164.Location = New System.Drawing.Point(484, 14)
        Me.NumericUpDown164.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown164.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown164.Name = "NumericUpDown164"
        Me.NumericUpDown164.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown164.TabIndex = 64
        Me.NumericUpDown164.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Location = New System.Drawing.Point(247, 18)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(11, 12)
        Me.Label330.TabIndex = 62
        Me.Label330.Text = "年"
        '
        'Button315
        '
        Me.Button315.Location = New System.Drawing.Point(750, 13)
        Me.Button315.Name = "Button315"
        Me.Button315.Size = New System.Drawing.Size(65, 23)
        Me.Button315.TabIndex = 11
        Me.Button315.Text = "计算EXCEL"
        Me.Button315.UseVisualStyleBackColor = True
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Location = New System.Drawing.Point(113, 18)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(41, 12)
        Me.Label331.TabIndex = 63
        Me.Label331.Text = "出现比"
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Location = New System.Drawing.Point(7, 18)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(53, 12)
        Me.Label332.TabIndex = 58
        Me.Label332.Text = "可购数量"
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Location = New System.Drawing.Point(267, 18)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(77, 12)
        Me.Label333.TabIndex = 59
        Me.Label333.Text = "每天期数起至"
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Location = New System.Drawing.Point(456, 18)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(17, 12)
        Me.Label334.TabIndex = 60
        Me.Label334.Text = "月"
        '
        'NumericUpDown165
        '
        Me.NumericUpDown165.Location = New System.Drawing.Point(418, 14)
        Me.NumericUpDown165.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown165.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown165.Name = "NumericUpDown165"
        Me.NumericUpDown165.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown165.TabIndex = 57
        Me.NumericUpDown165.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown166
        '
        Me.NumericUpDown166.Location = New System.Drawing.Point(344, 14)
        Me.NumericUpDown166.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown166.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown166.Name = "NumericUpDown166"
        Me.NumericUpDown166.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown166.TabIndex = 56
        Me.NumericUpDown166.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Location = New System.Drawing.Point(192, 18)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(17, 12)
        Me.Label335.TabIndex = 55
        Me.Label335.Text = "至"
        '
        'NumericUpDown167
        '
        Me.NumericUpDown167.Location = New System.Drawing.Point(209, 14)
        Me.NumericUpDown167.Name = "NumericUpDown167"
        Me.NumericUpDown167.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown167.TabIndex = 54
        Me.NumericUpDown167.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown168
        '
        Me.NumericUpDown168.Location = New System.Drawing.Point(154, 14)
        Me.NumericUpDown168.Name = "NumericUpDown168"
        Me.NumericUpDown168.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown168.TabIndex = 53
        Me.NumericUpDown168.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown169
        '
        Me.NumericUpDown169.Location = New System.Drawing.Point(60, 14)
        Me.NumericUpDown169.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.NumericUpDown169.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown169.Name = "NumericUpDown169"
        Me.NumericUpDown169.Size = New System.Drawing.Size(47, 21)
        Me.NumericUpDown169.TabIndex = 52
        Me.NumericUpDown169.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox81
        '
        Me.GroupBox81.Controls.Add(Me.TextBox126)
        Me.GroupBox81.Location = New System.Drawing.Point(423, 369)
        Me.GroupBox81.Name = "GroupBox81"
        Me.GroupBox81.Size = New System.Drawing.Size(403, 119)
        Me.GroupBox81.TabIndex = 53
        Me.GroupBox81.TabStop = False
        Me.GroupBox81.Text = "方案备注"
        '
        'TextBox126
        '
        Me.TextBox126.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox126.Location = New System.Drawing.Point(3, 17)
        Me.TextBox126.Multiline = True
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox126.Size = New System.Drawing.Size(397, 99)
        Me.TextBox126.TabIndex = 0
        '
        'GroupBox83
        '
        Me.GroupBox83.Controls.Add(Me.Label336)
        Me.GroupBox83.Controls.Add(Me.Label502)
        Me.GroupBox83.Controls.Add(Me.NumericUpDown160)
        Me.GroupBox83.Controls.Add(Me.NumericUpDown161)
        Me.GroupBox83.Controls.Add(Me.Label526)
        Me.GroupBox83.Controls.Add(Me.Label527)
        Me.GroupBox83.Controls.Add(Me.NumericUpDown293)
        Me.GroupBox83.Controls.Add(Me.NumericUpDown294)
        Me.GroupBox83.Controls.Add(Me.Button312)
        Me.GroupBox83.Controls.Add(Me.Button313)
        Me.GroupBox83.Controls.Add(Me.Button357)
        Me.GroupBox83.Controls.Add(Me.Button362)
        Me.GroupBox83.Controls.Add(Me.Button363)
        Me.GroupBox83.Controls.Add(Me.ComboBox42)
        Me.GroupBox83.Controls.Add(Me.Label337)
        Me.GroupBox83.Controls.Add(Me.DataGridView9)
        Me.GroupBox83.Location = New System.Drawing.Point(423, 121)
        Me.GroupBox83.Name = "GroupBox83"
        Me.GroupBox83.Size = New System.Drawing.Size(403, 242)
        Me.GroupBox83.TabIndex = 47
        Me.GroupBox83.TabStop = False
        Me.GroupBox83.Text = "补号操作(只能补一个月)"
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Location = New System.Drawing.Point(150, 188)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(53, 12)
        Me.Label336.TabIndex = 101
        Me.Label336.Text = "大循环10"
        '
        'Label502
        '
        Me.Label502.AutoSize = True
        Me.Label502.Location = New System.Drawing.Point(240, 188)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(11, 12)
        Me.Label502.TabIndex = 98
        Me.Label502.Text = "-"
        '
        'NumericUpDown160
        '
        Me.NumericUpDown160.Location = New System.Drawing.Point(203, 184)
        Me.NumericUpDown160.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown160.Name = "NumericUpDown160"
        Me.NumericUpDown160.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown160.TabIndex = 99
        '
        'NumericUpDown161
        '
        Me.NumericUpDown161.Location = New System.Drawing.Point(251, 184)
        Me.NumericUpDown161.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown161.Name = "NumericUpDown161"
        Me.NumericUpDown161.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown161.TabIndex = 100
        Me.NumericUpDown161.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label526
        '
        Me.Label526.AutoSize = True
        Me.Label526.Location = New System.Drawing.Point(12, 188)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(53, 12)
        Me.Label526.TabIndex = 97
        Me.Label526.Text = "小循环30"
        '
        'Label527
        '
        Me.Label527.AutoSize = True
        Me.Label527.Location = New System.Drawing.Point(102, 188)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(11, 12)
        Me.Label527.TabIndex = 94
        Me.Label527.Text = "-"
        '
        'NumericUpDown293
        '
        Me.NumericUpDown293.Location = New System.Drawing.Point(65, 184)
        Me.NumericUpDown293.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown293.Name = "NumericUpDown293"
        Me.NumericUpDown293.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown293.TabIndex = 95
        '
        'NumericUpDown294
        '
        Me.NumericUpDown294.Location = New System.Drawing.Point(113, 184)
        Me.NumericUpDown294.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown294.Name = "NumericUpDown294"
        Me.NumericUpDown294.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown294.TabIndex = 96
        Me.NumericUpDown294.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button312
        '
        Me.Button312.Location = New System.Drawing.Point(14, 210)
        Me.Button312.Name = "Button312"
        Me.Button312.Size = New System.Drawing.Size(37, 23)
        Me.Button312.TabIndex = 65
        Me.Button312.Text = "停止"
        Me.Button312.UseVisualStyleBackColor = True
        '
        'Button313
        '
        Me.Button313.Location = New System.Drawing.Point(154, 210)
        Me.Button313.Name = "Button313"
        Me.Button313.Size = New System.Drawing.Size(27, 23)
        Me.Button313.TabIndex = 64
        Me.Button313.Text = "导入"
        Me.Button313.UseVisualStyleBackColor = True
        '
        'Button357
        '
        Me.Button357.Location = New System.Drawing.Point(127, 210)
        Me.Button357.Name = "Button357"
        Me.Button357.Size = New System.Drawing.Size(27, 23)
        Me.Button357.TabIndex = 63
        Me.Button357.Text = "添加"
        Me.Button357.UseVisualStyleBackColor = True
        '
        'Button362
        '
        Me.Button362.Location = New System.Drawing.Point(218, 210)
        Me.Button362.Name = "Button362"
        Me.Button362.Size = New System.Drawing.Size(61, 23)
        Me.Button362.TabIndex = 62
        Me.Button362.Text = "批量删除"
        Me.Button362.UseVisualStyleBackColor = True
        '
        'Button363
        '
        Me.Button363.Location = New System.Drawing.Point(181, 210)
        Me.Button363.Name = "Button363"
        Me.Button363.Size = New System.Drawing.Size(37, 23)
        Me.Button363.TabIndex = 61
        Me.Button363.Text = "补号操作(只能补一个月)"
        Me.Button363.UseVisualStyleBackColor = True
        '
        'ComboBox42
        '
        Me.ComboBox42.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126"})
        Me.ComboBox42.Location = New System.Drawing.Point(68, 211)
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox42.Size = New System.Drawing.Size(59, 20)
        Me.ComboBox42.TabIndex = 56
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Location = New System.Drawing.Point(51, 215)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(17, 12)
        Me.Label337.TabIndex = 55
        Me.Label337.Text = "日"
        '
        'DataGridView9
        '
        Me.DataGridView9.AllowUserToAddRows = False
        Me.DataGridView9.AllowUserToDeleteRows = False
        Me.DataGridView9.AllowUserToResizeColumns = False
        Me.DataGridView9.AllowUserToResizeRows = False
        Me.DataGridView9.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView9.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridView9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView9.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn79, Me.DataGridViewCheckBoxColumn30})
        Me.DataGridView9.EnableHeadersVisualStyles = False
        Me.DataGridView9.Location = New System.Drawing.Point(3, 17)
        Me.DataGridView9.Name = "DataGridView9"
        Me.DataGridView9.RowHeadersVisible = False
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView9.RowsDefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridView9.RowTemplate.Height = 18
        Me.DataGridView9.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView9.Size = New System.Drawing.Size(397, 161)
        Me.DataGridView9.TabIndex = 54
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn57.HeaderText = "期号"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn57.Width = 35
    End Sub

End Class
