Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart51()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'ComboBox80
        '
        Me.ComboBox80.Location = New System.Drawing.Point(246, 29)
        Me.ComboBox80.Name = "ComboBox80"
        Me.ComboBox80.Size = New System.Drawing.Size(83, 20)
        Me.ComboBox80.TabIndex = 42
        '
        'Label568
        '
        Me.Label568.AutoSize = True
        Me.Label568.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label568.Location = New System.Drawing.Point(229, 33)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(17, 12)
        Me.Label568.TabIndex = 41
        Me.Label568.Text = "①"
        '
        'Label569
        '
        Me.Label569.AutoSize = True
        Me.Label569.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label569.Location = New System.Drawing.Point(102, 184)
        Me.Label569.Name = "Label569"
        Me.Label569.Size = New System.Drawing.Size(11, 12)
        Me.Label569.TabIndex = 35
        Me.Label569.Text = "-"
        '
        'NumericUpDown316
        '
        Me.NumericUpDown316.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown316.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown316.Location = New System.Drawing.Point(113, 180)
        Me.NumericUpDown316.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown316.Name = "NumericUpDown316"
        Me.NumericUpDown316.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown316.TabIndex = 34
        '
        'NumericUpDown317
        '
        Me.NumericUpDown317.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown317.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown317.Location = New System.Drawing.Point(59, 180)
        Me.NumericUpDown317.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown317.Name = "NumericUpDown317"
        Me.NumericUpDown317.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown317.TabIndex = 33
        '
        'TextBox148
        '
        Me.TextBox148.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox148.Location = New System.Drawing.Point(157, 29)
        Me.TextBox148.Multiline = True
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(72, 21)
        Me.TextBox148.TabIndex = 28
        '
        'Label570
        '
        Me.Label570.AutoSize = True
        Me.Label570.Location = New System.Drawing.Point(116, 33)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(41, 12)
        Me.Label570.TabIndex = 27
        Me.Label570.Text = "束角："
        '
        'Label571
        '
        Me.Label571.AutoSize = True
        Me.Label571.Location = New System.Drawing.Point(6, 184)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(53, 12)
        Me.Label571.TabIndex = 26
        Me.Label571.Text = "缩短设置"
        '
        'Button473
        '
        Me.Button473.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button473.Location = New System.Drawing.Point(300, 123)
        Me.Button473.Name = "Button473"
        Me.Button473.Size = New System.Drawing.Size(50, 20)
        Me.Button473.TabIndex = 12
        Me.Button473.Text = "全部"
        Me.Button473.UseVisualStyleBackColor = True
        '
        'DataGridView16
        '
        Me.DataGridView16.AllowUserToAddRows = False
        Me.DataGridView16.AllowUserToDeleteRows = False
        Me.DataGridView16.AllowUserToResizeColumns = False
        Me.DataGridView16.AllowUserToResizeRows = False
        Me.DataGridView16.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView16.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView16.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView16.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewCheckBoxColumn39})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView16.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView16.EnableHeadersVisualStyles = False
        Me.DataGridView16.Location = New System.Drawing.Point(6, 63)
        Me.DataGridView16.Name = "DataGridView16"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView16.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView16.RowHeadersVisible = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView16.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView16.RowTemplate.Height = 18
        Me.DataGridView16.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView16.Size = New System.Drawing.Size(287, 110)
        Me.DataGridView16.TabIndex = 11
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn92.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn92.HeaderText = "束角："
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn93.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn93.HeaderText = "角度"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn39
        '
        Me.DataGridViewCheckBoxColumn39.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn39.HeaderText = "间束"
        Me.DataGridViewCheckBoxColumn39.Name = "DataGridViewCheckBoxColumn39"
        Me.DataGridViewCheckBoxColumn39.Width = 50
        '
        'Button474
        '
        Me.Button474.Location = New System.Drawing.Point(300, 103)
        Me.Button474.Name = "Button474"
        Me.Button474.Size = New System.Drawing.Size(50, 20)
        Me.Button474.TabIndex = 3
        Me.Button474.Text = "下一个"
        Me.Button474.UseVisualStyleBackColor = True
        '
        'Button475
        '
        Me.Button475.Location = New System.Drawing.Point(300, 83)
        Me.Button475.Name = "Button475"
        Me.Button475.Size = New System.Drawing.Size(50, 20)
        Me.Button475.TabIndex = 2
        Me.Button475.Text = "启用"
        Me.Button475.UseVisualStyleBackColor = True
        '
        'Button476
        '
        Me.Button476.Location = New System.Drawing.Point(300, 63)
        Me.Button476.Name = "Button476"
        Me.Button476.Size = New System.Drawing.Size(50, 20)
        Me.Button476.TabIndex = 1
        Me.Button476.Text = "开始"
        Me.Button476.UseVisualStyleBackColor = True
        '
        'GroupBox143
        '
        Me.GroupBox143.Controls.Add(Me.Button477)
        Me.GroupBox143.Controls.Add(Me.Button478)
        Me.GroupBox143.Controls.Add(Me.Button479)
        Me.GroupBox143.Controls.Add(Me.CheckBox194)
        Me.GroupBox143.Controls.Add(Me.CheckBox195)
        Me.GroupBox143.Controls.Add(Me.CheckBox196)
        Me.GroupBox143.Controls.Add(Me.Label572)
        Me.GroupBox143.Controls.Add(Me.NumericUpDown318)
        Me.GroupBox143.Controls.Add(Me.NumericUpDown319)
        Me.GroupBox143.Controls.Add(Me.Label573)
        Me.GroupBox143.Controls.Add(Me.ComboBox81)
        Me.GroupBox143.Controls.Add(Me.Label574)
        Me.GroupBox143.Controls.Add(Me.Label575)
        Me.GroupBox143.Controls.Add(Me.NumericUpDown320)
        Me.GroupBox143.Controls.Add(Me.NumericUpDown321)
        Me.GroupBox143.Controls.Add(Me.TextBox149)
        Me.GroupBox143.Controls.Add(Me.Label576)
        Me.GroupBox143.Controls.Add(Me.Label577)
        Me.GroupBox143.Controls.Add(Me.Button480)
        Me.GroupBox143.Controls.Add(Me.DataGridView17)
        Me.GroupBox143.Controls.Add(Me.Button481)
        Me.GroupBox143.Controls.Add(Me.Button482)
        Me.GroupBox143.Controls.Add(Me.Button483)
        Me.GroupBox143.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox143.Location = New System.Drawing.Point(16, 302)
        Me.GroupBox143.Name = "GroupBox143"
        Me.GroupBox143.Size = New System.Drawing.Size(367, 228)
        Me.GroupBox143.TabIndex = 56
        Me.GroupBox143.TabStop = False
        Me.GroupBox143.Text = "其他"
        '
        'Button477
        '
        Me.Button477.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button477.Location = New System.Drawing.Point(300, 143)
        Me.Button477.Name = "Button477"
        Me.Button477.Size = New System.Drawing.Size(64, 20)
        Me.Button477.TabIndex = 95
        Me.Button477.Text = "重复"
        Me.Button477.UseVisualStyleBackColor = True
        '
        'Button478
        '
        Me.Button478.Location = New System.Drawing.Point(238, 175)
        Me.Button478.Name = "Button478"
        Me.Button478.Size = New System.Drawing.Size(41, 25)
        Me.Button478.TabIndex = 94
        Me.Button478.Text = "保存"
        Me.Button478.UseVisualStyleBackColor = True
        '
        'Button479
        '
        Me.Button479.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button479.Location = New System.Drawing.Point(285, 175)
        Me.Button479.Name = "Button479"
        Me.Button479.Size = New System.Drawing.Size(65, 25)
        Me.Button479.TabIndex = 93
        Me.Button479.Text = "默认xml"
        Me.Button479.UseVisualStyleBackColor = True
        '
        'CheckBox194
        '
        Me.CheckBox194.AutoSize = True
        Me.CheckBox194.Location = New System.Drawing.Point(258, 205)
        Me.CheckBox194.Name = "CheckBox194"
        Me.CheckBox194.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox194.TabIndex = 49
        Me.CheckBox194.Text = "其他"
        Me.CheckBox194.UseVisualStyleBackColor = True
        '
        'CheckBox195
        '
        Me.CheckBox195.AutoSize = True
        Me.CheckBox195.Location = New System.Drawing.Point(162, 205)
        Me.CheckBox195.Name = "CheckBox195"
        Me.CheckBox195.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox195.TabIndex = 48
        Me.CheckBox195.Text = "上格"
        Me.CheckBox195.UseVisualStyleBackColor = True
        '
        'CheckBox196
        '
        Me.CheckBox196.AutoSize = True
        Me.CheckBox196.Location = New System.Drawing.Point(210, 205)
        Me.CheckBox196.Name = "CheckBox196"
        Me.CheckBox196.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox196.TabIndex = 47
        Me.CheckBox196.Text = "间束"
        Me.CheckBox196.UseVisualStyleBackColor = True
        '
        'Label572
        '
        Me.Label572.AutoSize = True
        Me.Label572.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label572.Location = New System.Drawing.Point(102, 207)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(11, 12)
        Me.Label572.TabIndex = 46
        Me.Label572.Text = "-"
        '
        'NumericUpDown318
        '
        Me.NumericUpDown318.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown318.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown318.Location = New System.Drawing.Point(113, 203)
        Me.NumericUpDown318.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown318.Name = "NumericUpDown318"
        Me.NumericUpDown318.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown318.TabIndex = 45
        '
        'NumericUpDown319
        '
        Me.NumericUpDown319.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown319.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown319.Location = New System.Drawing.Point(59, 203)
        Me.NumericUpDown319.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown319.Name = "NumericUpDown319"
        Me.NumericUpDown319.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown319.TabIndex = 44
        '
        'Label573
        '
        Me.Label573.AutoSize = True
        Me.Label573.Location = New System.Drawing.Point(6, 207)
        Me.Label573.Name = "Label573"
        Me.Label573.Size = New System.Drawing.Size(53, 12)
        Me.Label573.TabIndex = 43
        Me.Label573.Text = "开槽设置"
        '
        'ComboBox81
        '
        Me.ComboBox81.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox81.FormattingEnabled = True
    End Sub

End Class
