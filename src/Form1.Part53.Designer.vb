Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart53()
        Dim DataGridViewCellStyle113 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle114 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle115 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle116 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        ComboBox81.Location = New System.Drawing.Point(258, 29)
        ComboBox81.Name = "ComboBox81"
        ComboBox81.Size = New System.Drawing.Size(83, 20)
        ComboBox81.TabIndex = 42
        '
        'Label574
        '
        Label574.AutoSize = True
        Label574.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label574.Location = New System.Drawing.Point(241, 33)
        Label574.Name = "Label574"
        Label574.Size = New System.Drawing.Size(17, 12)
        Label574.TabIndex = 41
        Label574.Text = "于"
        '
        'Label575
        '
        Label575.AutoSize = True
        Label575.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label575.Location = New System.Drawing.Point(102, 183)
        Label575.Name = "Label575"
        Label575.Size = New System.Drawing.Size(11, 12)
        Label575.TabIndex = 35
        Label575.Text = "-"
        '
        'NumericUpDown320
        '
        NumericUpDown320.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        NumericUpDown320.ForeColor = System.Drawing.SystemColors.ControlText
        NumericUpDown320.Location = New System.Drawing.Point(113, 179)
        NumericUpDown320.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumericUpDown320.Name = "NumericUpDown320"
        NumericUpDown320.Size = New System.Drawing.Size(43, 21)
        NumericUpDown320.TabIndex = 34
        '
        'NumericUpDown321
        '
        NumericUpDown321.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        NumericUpDown321.ForeColor = System.Drawing.SystemColors.ControlText
        NumericUpDown321.Location = New System.Drawing.Point(59, 179)
        NumericUpDown321.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumericUpDown321.Name = "NumericUpDown321"
        NumericUpDown321.Size = New System.Drawing.Size(43, 21)
        NumericUpDown321.TabIndex = 33
        '
        'TextBox149
        '
        TextBox149.BackColor = System.Drawing.Color.LightYellow
        TextBox149.Location = New System.Drawing.Point(169, 29)
        TextBox149.Multiline = True
        TextBox149.Name = "TextBox149"
        TextBox149.Size = New System.Drawing.Size(72, 21)
        TextBox149.TabIndex = 28
        '
        'Label576
        '
        Label576.AutoSize = True
        Label576.Location = New System.Drawing.Point(128, 33)
        Label576.Name = "Label576"
        Label576.Size = New System.Drawing.Size(41, 12)
        Label576.TabIndex = 27
        Label576.Text = "下限值"
        '
        'Label577
        '
        Label577.AutoSize = True
        Label577.Location = New System.Drawing.Point(6, 183)
        Label577.Name = "Label577"
        Label577.Size = New System.Drawing.Size(53, 12)
        Label577.TabIndex = 26
        Label577.Text = "偶数位置"
        '
        'Button480
        '
        Button480.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button480.Location = New System.Drawing.Point(300, 123)
        Button480.Name = "Button480"
        Button480.Size = New System.Drawing.Size(50, 20)
        Button480.TabIndex = 12
        Button480.Text = "全选"
        Button480.UseVisualStyleBackColor = True
        '
        'DataGridView17
        '
        DataGridView17.AllowUserToAddRows = False
        DataGridView17.AllowUserToDeleteRows = False
        DataGridView17.AllowUserToResizeColumns = False
        DataGridView17.AllowUserToResizeRows = False
        DataGridView17.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle113.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle113.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle113.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle113.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle113.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle113.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle113.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView17.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle113
        DataGridView17.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView17.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn94, DataGridViewTextBoxColumn95, DataGridViewCheckBoxColumn40})
        DataGridViewCellStyle114.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle114.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle114.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle114.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle114.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle114.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle114.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView17.DefaultCellStyle = DataGridViewCellStyle114
        DataGridView17.EnableHeadersVisualStyles = False
        DataGridView17.Location = New System.Drawing.Point(6, 63)
        DataGridView17.Name = "DataGridView17"
        DataGridViewCellStyle115.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle115.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle115.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle115.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle115.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle115.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle115.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView17.RowHeadersDefaultCellStyle = DataGridViewCellStyle115
        DataGridView17.RowHeadersVisible = False
        DataGridViewCellStyle116.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle116.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle116.SelectionForeColor = System.Drawing.Color.Blue
        DataGridView17.RowsDefaultCellStyle = DataGridViewCellStyle116
        DataGridView17.RowTemplate.Height = 18
        DataGridView17.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridView17.Size = New System.Drawing.Size(287, 110)
        DataGridView17.TabIndex = 11
        '
        'DataGridViewTextBoxColumn94
        '
        DataGridViewTextBoxColumn94.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn94.FillWeight = 140.3509!
        DataGridViewTextBoxColumn94.HeaderText = "下限值"
        DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        DataGridViewTextBoxColumn94.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn95
        '
        DataGridViewTextBoxColumn95.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn95.FillWeight = 82.46239!
        DataGridViewTextBoxColumn95.HeaderText = "银子"
        DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        DataGridViewTextBoxColumn95.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn40
        '
        DataGridViewCheckBoxColumn40.FillWeight = 84.28545!
        DataGridViewCheckBoxColumn40.HeaderText = "是否"
        DataGridViewCheckBoxColumn40.Name = "DataGridViewCheckBoxColumn40"
        DataGridViewCheckBoxColumn40.Width = 50
        '
        'Button481
        '
        Button481.Location = New System.Drawing.Point(300, 103)
        Button481.Name = "Button481"
        Button481.Size = New System.Drawing.Size(50, 20)
        Button481.TabIndex = 3
        Button481.Text = "反选"
        Button481.UseVisualStyleBackColor = True
        '
        'Button482
        '
        Button482.Location = New System.Drawing.Point(300, 83)
        Button482.Name = "Button482"
        Button482.Size = New System.Drawing.Size(50, 20)
        Button482.TabIndex = 2
        Button482.Text = "不选"
        Button482.UseVisualStyleBackColor = True
        '
        'Button483
        '
        Button483.Location = New System.Drawing.Point(300, 63)
        Button483.Name = "Button483"
        Button483.Size = New System.Drawing.Size(50, 20)
        Button483.TabIndex = 1
        Button483.Text = "选择"
        Button483.UseVisualStyleBackColor = True
        '
        'GroupBox144
        '
        GroupBox144.Controls.Add(Button484)
        GroupBox144.Controls.Add(Button485)
        GroupBox144.Controls.Add(Button486)
        GroupBox144.Controls.Add(CheckBox197)
        GroupBox144.Controls.Add(CheckBox198)
        GroupBox144.Controls.Add(CheckBox199)
        GroupBox144.Controls.Add(Label578)
        GroupBox144.Controls.Add(NumericUpDown322)
        GroupBox144.Controls.Add(NumericUpDown323)
        GroupBox144.Controls.Add(Label579)
        GroupBox144.Controls.Add(ComboBox82)
        GroupBox144.Controls.Add(Label580)
        GroupBox144.Controls.Add(Label581)
        GroupBox144.Controls.Add(NumericUpDown324)
        GroupBox144.Controls.Add(NumericUpDown325)
        GroupBox144.Controls.Add(TextBox150)
        GroupBox144.Controls.Add(Label582)
        GroupBox144.Controls.Add(Label583)
        GroupBox144.Controls.Add(Button487)
        GroupBox144.Controls.Add(DataGridView18)
        GroupBox144.Controls.Add(Button488)
        GroupBox144.Controls.Add(Button489)
        GroupBox144.Controls.Add(Button490)
        GroupBox144.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        GroupBox144.Location = New System.Drawing.Point(396, 68)
        GroupBox144.Name = "GroupBox144"
        GroupBox144.Size = New System.Drawing.Size(367, 228)
        GroupBox144.TabIndex = 55
        GroupBox144.TabStop = False
        GroupBox144.Text = "参数"
        '
        'Button484
        '
        Button484.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button484.Location = New System.Drawing.Point(300, 143)
        Button484.Name = "Button484"
        Button484.Size = New System.Drawing.Size(64, 20)
        Button484.TabIndex = 95
        Button484.Text = "玩法信息"
        Button484.UseVisualStyleBackColor = True
        '
        'Button485
        '
        Button485.Location = New System.Drawing.Point(238, 175)
        Button485.Name = "Button485"
        Button485.Size = New System.Drawing.Size(41, 25)
        Button485.TabIndex = 94
        Button485.Text = "成功"
        Button485.UseVisualStyleBackColor = True
        '
        'Button486
        '
        Button486.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button486.Location = New System.Drawing.Point(285, 175)
        Button486.Name = "Button486"
        Button486.Size = New System.Drawing.Size(65, 25)
        Button486.TabIndex = 93
        Button486.Text = "全部复原"
        Button486.UseVisualStyleBackColor = True
        '
        'CheckBox197
        '
        CheckBox197.AutoSize = True
        CheckBox197.Location = New System.Drawing.Point(258, 206)
        CheckBox197.Name = "CheckBox197"
        CheckBox197.Size = New System.Drawing.Size(48, 16)
        CheckBox197.TabIndex = 49
        CheckBox197.Text = "足位"
        CheckBox197.UseVisualStyleBackColor = True
        '
        'CheckBox198
        '
        CheckBox198.AutoSize = True
        CheckBox198.Location = New System.Drawing.Point(162, 206)
        CheckBox198.Name = "CheckBox198"
        CheckBox198.Size = New System.Drawing.Size(48, 16)
        CheckBox198.TabIndex = 48
        CheckBox198.Text = "全位"
        CheckBox198.UseVisualStyleBackColor = True
        '
        'CheckBox199
        '
        CheckBox199.AutoSize = True
        CheckBox199.Location = New System.Drawing.Point(210, 206)
        CheckBox199.Name = "CheckBox199"
        CheckBox199.Size = New System.Drawing.Size(48, 16)
        CheckBox199.TabIndex = 47
        CheckBox199.Text = "是否"
        CheckBox199.UseVisualStyleBackColor = True
        '
        'Label578
        '
        Label578.AutoSize = True
        Label578.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label578.Location = New System.Drawing.Point(102, 208)
        Label578.Name = "Label578"
        Label578.Size = New System.Drawing.Size(11, 12)
        Label578.TabIndex = 46
        Label578.Text = "-"
        '
        'NumericUpDown322
        '
        NumericUpDown322.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        NumericUpDown322.ForeColor = System.Drawing.SystemColors.ControlText
        NumericUpDown322.Location = New System.Drawing.Point(113, 204)
        NumericUpDown322.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumericUpDown322.Name = "NumericUpDown322"
        NumericUpDown322.Size = New System.Drawing.Size(43, 21)
        NumericUpDown322.TabIndex = 45
        '
        'NumericUpDown323
        '
        NumericUpDown323.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        NumericUpDown323.ForeColor = System.Drawing.SystemColors.ControlText
        NumericUpDown323.Location = New System.Drawing.Point(59, 204)
        NumericUpDown323.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumericUpDown323.Name = "NumericUpDown323"
        NumericUpDown323.Size = New System.Drawing.Size(43, 21)
        NumericUpDown323.TabIndex = 44
        '
        'Label579
        '
        Label579.AutoSize = True
        Label579.Location = New System.Drawing.Point(6, 208)
        Label579.Name = "Label579"
        Label579.Size = New System.Drawing.Size(53, 12)
        Label579.TabIndex = 43
        Label579.Text = "摇奖位置"
        '
        'ComboBox82
        '
        ComboBox82.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox82.FormattingEnabled = True
    End Sub

End Class
