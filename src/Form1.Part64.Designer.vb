Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponentPart64()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'ComboBox95
        '
        Me.ComboBox95.Location = New System.Drawing.Point(258, 29)
        Me.ComboBox95.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95130)
        Me.ComboBox95.Size = New System.Drawing.Size(83, 20)
        Me.ComboBox95.TabIndex = 42
        '
        'Label628
        '
        Me.Label628.AutoSize = True
        Me.Label628.Font = New System.Drawing.Font(Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label628.Location = New System.Drawing.Point(241, 33)
        Me.Label628.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95154)
        Me.Label628.Size = New System.Drawing.Size(17, 12)
        Me.Label628.TabIndex = 41
        Me.Label628.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11786)
        '
        'Label629
        '
        Me.Label629.AutoSize = True
        Me.Label629.Font = New System.Drawing.Font(Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label629.Location = New System.Drawing.Point(102, 183)
        Me.Label629.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95174)
        Me.Label629.Size = New System.Drawing.Size(11, 12)
        Me.Label629.TabIndex = 35
        Me.Label629.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'NumericUpDown344
        '
        Me.NumericUpDown344.Font = New System.Drawing.Font(Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown344.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown344.Location = New System.Drawing.Point(113, 179)
        Me.NumericUpDown344.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown344.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95194)
        Me.NumericUpDown344.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown344.TabIndex = 34
        '
        'NumericUpDown345
        '
        Me.NumericUpDown345.Font = New System.Drawing.Font(Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown345.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown345.Location = New System.Drawing.Point(59, 179)
        Me.NumericUpDown345.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown345.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95230)
        Me.NumericUpDown345.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown345.TabIndex = 33
        '
        'TextBox165
        '
        Me.TextBox165.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox165.Location = New System.Drawing.Point(169, 29)
        Me.TextBox165.Multiline = True
        Me.TextBox165.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95266)
        Me.TextBox165.Size = New System.Drawing.Size(72, 21)
        Me.TextBox165.TabIndex = 28
        '
        'Label630
        '
        Me.Label630.AutoSize = True
        Me.Label630.Location = New System.Drawing.Point(128, 33)
        Me.Label630.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95290)
        Me.Label630.Size = New System.Drawing.Size(41, 12)
        Me.Label630.TabIndex = 27
        Me.Label630.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(92620)
        '
        'Label631
        '
        Me.Label631.AutoSize = True
        Me.Label631.Location = New System.Drawing.Point(6, 183)
        Me.Label631.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95310)
        Me.Label631.Size = New System.Drawing.Size(53, 12)
        Me.Label631.TabIndex = 26
        Me.Label631.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1032)
        '
        'Button539
        '
        Me.Button539.Font = New System.Drawing.Font(Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button539.Location = New System.Drawing.Point(338, 123)
        Me.Button539.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95330)
        Me.Button539.Size = New System.Drawing.Size(50, 20)
        Me.Button539.TabIndex = 12
        Me.Button539.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11486)
        Me.Button539.UseVisualStyleBackColor = True
        '
        'DataGridView25
        '
        Me.DataGridView25.AllowUserToAddRows = False
        Me.DataGridView25.AllowUserToDeleteRows = False
        Me.DataGridView25.AllowUserToResizeColumns = False
        Me.DataGridView25.AllowUserToResizeRows = False
        Me.DataGridView25.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle44.Font = New System.Drawing.Font(Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView25.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridView25.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView25.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewCheckBoxColumn48})
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle45.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle45.Font = New System.Drawing.Font(Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView25.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridView25.EnableHeadersVisualStyles = False
        Me.DataGridView25.Location = New System.Drawing.Point(6, 63)
        Me.DataGridView25.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95352)
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle46.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle46.Font = New System.Drawing.Font(Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle46.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle46.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView25.RowHeadersDefaultCellStyle = DataGridViewCellStyle46
        Me.DataGridView25.RowHeadersVisible = False
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView25.RowsDefaultCellStyle = DataGridViewCellStyle47
        Me.DataGridView25.RowTemplate.Height = 18
        Me.DataGridView25.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView25.Size = New System.Drawing.Size(326, 110)
        Me.DataGridView25.TabIndex = 11
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn110.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn110.HeaderText = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(92620)
        Me.DataGridViewTextBoxColumn110.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95384)
        Me.DataGridViewTextBoxColumn110.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn111.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn111.HeaderText = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11932)
        Me.DataGridViewTextBoxColumn111.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95444)
        Me.DataGridViewTextBoxColumn111.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn48
        '
        Me.DataGridViewCheckBoxColumn48.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn48.HeaderText = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146)
        Me.DataGridViewCheckBoxColumn48.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95504)
        Me.DataGridViewCheckBoxColumn48.Width = 50
        '
        'Button540
        '
        Me.Button540.Location = New System.Drawing.Point(338, 103)
        Me.Button540.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95564)
        Me.Button540.Size = New System.Drawing.Size(50, 20)
        Me.Button540.TabIndex = 3
        Me.Button540.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11516)
        Me.Button540.UseVisualStyleBackColor = True
        '
        'Button541
        '
        Me.Button541.Location = New System.Drawing.Point(338, 83)
        Me.Button541.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95586)
        Me.Button541.Size = New System.Drawing.Size(50, 20)
        Me.Button541.TabIndex = 2
        Me.Button541.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11546)
        Me.Button541.UseVisualStyleBackColor = True
        '
        'Button542
        '
        Me.Button542.Location = New System.Drawing.Point(338, 63)
        Me.Button542.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95608)
        Me.Button542.Size = New System.Drawing.Size(50, 20)
        Me.Button542.TabIndex = 1
        Me.Button542.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11576)
        Me.Button542.UseVisualStyleBackColor = True
        '
        'TabPage38
        '
        Me.TabPage38.Controls.Add(Me.RadioButton169)
        Me.TabPage38.Controls.Add(Me.GroupBox159)
        Me.TabPage38.Controls.Add(Me.Button564)
        Me.TabPage38.Controls.Add(Me.Label653)
        Me.TabPage38.Controls.Add(Me.TextBox173)
        Me.TabPage38.Controls.Add(Me.Label654)
        Me.TabPage38.Controls.Add(Me.Button565)
        Me.TabPage38.Controls.Add(Me.Button566)
        Me.TabPage38.Controls.Add(Me.CheckBox227)
        Me.TabPage38.Controls.Add(Me.Button568)
        Me.TabPage38.Controls.Add(Me.Button569)
        Me.TabPage38.Controls.Add(Me.Panel47)
        Me.TabPage38.Controls.Add(Me.ComboBox98)
        Me.TabPage38.Controls.Add(Me.Label663)
        Me.TabPage38.Controls.Add(Me.ComboBox99)
        Me.TabPage38.Controls.Add(Me.Label664)
        Me.TabPage38.Controls.Add(Me.RadioButton151)
        Me.TabPage38.Controls.Add(Me.RadioButton160)
        Me.TabPage38.Controls.Add(Me.GroupBox157)
        Me.TabPage38.Controls.Add(Me.ComboBox100)
        Me.TabPage38.Controls.Add(Me.Label665)
        Me.TabPage38.Controls.Add(Me.GroupBox158)
        Me.TabPage38.Controls.Add(Me.Button572)
        Me.TabPage38.Controls.Add(Me.ComboBox101)
        Me.TabPage38.Controls.Add(Me.Label666)
        Me.TabPage38.Location = New System.Drawing.Point(4, 49)
        Me.TabPage38.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95630)
        Me.TabPage38.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage38.Size = New System.Drawing.Size(844, 551)
        Me.TabPage38.TabIndex = 22
        Me.TabPage38.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(77244)
        Me.TabPage38.UseVisualStyleBackColor = True
        '
        'RadioButton169
        '
        Me.RadioButton169.AutoSize = True
        Me.RadioButton169.Location = New System.Drawing.Point(15, 58)
        Me.RadioButton169.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95652)
        Me.RadioButton169.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton169.TabIndex = 122
        Me.RadioButton169.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(77236)
        Me.RadioButton169.UseVisualStyleBackColor = True
        '
        'GroupBox159
        '
        Me.GroupBox159.Controls.Add(Me.dgv历史统计)
        Me.GroupBox159.Location = New System.Drawing.Point(291, 362)
        Me.GroupBox159.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95684)
        Me.GroupBox159.Size = New System.Drawing.Size(536, 168)
        Me.GroupBox159.TabIndex = 121
        Me.GroupBox159.TabStop = False
        Me.GroupBox159.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95710)
        '
        'dgv历史统计
        '
        Me.dgv历史统计.AllowUserToAddRows = False
        Me.dgv历史统计.AllowUserToDeleteRows = False
        Me.dgv历史统计.AllowUserToResizeColumns = False
        Me.dgv历史统计.AllowUserToResizeRows = False
        Me.dgv历史统计.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle48.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle48.Font = New System.Drawing.Font(Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv历史统计.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle48
        Me.dgv历史统计.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv历史统计.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn118})
        Me.dgv历史统计.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv历史统计.EnableHeadersVisualStyles = False
        Me.dgv历史统计.Location = New System.Drawing.Point(3, 17)
        Me.dgv历史统计.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95738)
        Me.dgv历史统计.RowHeadersVisible = False
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv历史统计.RowsDefaultCellStyle = DataGridViewCellStyle49
        Me.dgv历史统计.RowTemplate.Height = 18
        Me.dgv历史统计.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv历史统计.Size = New System.Drawing.Size(530, 148)
        Me.dgv历史统计.TabIndex = 56
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn118.HeaderText = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51686)
        Me.DataGridViewTextBoxColumn118.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95756)
        Me.DataGridViewTextBoxColumn118.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn118.Width = 35
        '
        'Button564
        '
        Me.Button564.Location = New System.Drawing.Point(738, 56)
        Me.Button564.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95816)
        Me.Button564.Size = New System.Drawing.Size(89, 33)
        Me.Button564.TabIndex = 120
        Me.Button564.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46598)
        Me.Button564.UseVisualStyleBackColor = True
        '
        'Label653
        '
        Me.Label653.AutoSize = True
        Me.Label653.Location = New System.Drawing.Point(736, 210)
        Me.Label653.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95838)
        Me.Label653.Size = New System.Drawing.Size(47, 24)
        Me.Label653.TabIndex = 119
        Me.Label653.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49040)
        Me.Label653.Visible = False
        '
        'TextBox173
        '
        Me.TextBox173.Location = New System.Drawing.Point(748, 152)
        Me.TextBox173.MaxLength = 3
        Me.TextBox173.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95858)
        Me.TextBox173.Size = New System.Drawing.Size(69, 21)
        Me.TextBox173.TabIndex = 118
        Me.TextBox173.Visible = False
        '
        'Label654
        '
        Me.Label654.AutoSize = True
        Me.Label654.Font = New System.Drawing.Font(Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label654.Location = New System.Drawing.Point(759, 140)
        Me.Label654.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95882)
        Me.Label654.Size = New System.Drawing.Size(53, 12)
        Me.Label654.TabIndex = 117
        Me.Label654.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(47242)
        Me.Label654.Visible = False
        '
        'Button565
        '
        Me.Button565.Location = New System.Drawing.Point(738, 174)
        Me.Button565.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95902)
        Me.Button565.Size = New System.Drawing.Size(89, 33)
        Me.Button565.TabIndex = 116
        Me.Button565.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49186)
        Me.Button565.UseVisualStyleBackColor = True
        Me.Button565.Visible = False
        '
        'Button566
        '
        Me.Button566.Location = New System.Drawing.Point(738, 17)
        Me.Button566.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95924)
        Me.Button566.Size = New System.Drawing.Size(89, 33)
        Me.Button566.TabIndex = 115
        Me.Button566.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(48278)
        Me.Button566.UseVisualStyleBackColor = True
        '
        'CheckBox227
        '
        Me.CheckBox227.AutoSize = True
        Me.CheckBox227.Location = New System.Drawing.Point(413, 10)
        Me.CheckBox227.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95946)
        Me.CheckBox227.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox227.TabIndex = 113
        Me.CheckBox227.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11610)
        Me.CheckBox227.UseVisualStyleBackColor = True
        '
        'Button568
        '
        Me.Button568.Location = New System.Drawing.Point(738, 95)
        Me.Button568.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95972)
        Me.Button568.Size = New System.Drawing.Size(89, 33)
        Me.Button568.TabIndex = 104
        Me.Button568.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(48956)
        Me.Button568.UseVisualStyleBackColor = True
        '
        'Button569
        '
        Me.Button569.Location = New System.Drawing.Point(166, 58)
        Me.Button569.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(95994)
        Me.Button569.Size = New System.Drawing.Size(75, 23)
        Me.Button569.TabIndex = 112
        Me.Button569.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11516)
        Me.Button569.UseVisualStyleBackColor = True
        '
        'Panel47
        '
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel47.Controls.Add(Me.GroupBox161)
        Me.Panel47.Controls.Add(Me.GroupBox160)
        Me.Panel47.Controls.Add(Me.CheckBox229)
        Me.Panel47.Controls.Add(Me.Label655)
        Me.Panel47.Controls.Add(Me.NumericUpDown312)
        Me.Panel47.Controls.Add(Me.Button570)
        Me.Panel47.Controls.Add(Me.CheckBox228)
        Me.Panel47.Controls.Add(Me.Button571)
        Me.Panel47.Controls.Add(Me.Label657)
        Me.Panel47.Controls.Add(Me.NumericUpDown357)
        Me.Panel47.Controls.Add(Me.NumericUpDown359)
        Me.Panel47.Controls.Add(Me.Label660)
        Me.Panel47.Location = New System.Drawing.Point(291, 61)
        Me.Panel47.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96016)
        Me.Panel47.Size = New System.Drawing.Size(333, 284)
        Me.Panel47.TabIndex = 111
        '
        'GroupBox161
        '
        Me.GroupBox161.Controls.Add(Me.NumericUpDown358)
        Me.GroupBox161.Controls.Add(Me.RadioButton168)
        Me.GroupBox161.Controls.Add(Me.NumericUpDown360)
        Me.GroupBox161.Controls.Add(Me.NumericUpDown366)
        Me.GroupBox161.Controls.Add(Me.Label661)
        Me.GroupBox161.Controls.Add(Me.RadioButton167)
        Me.GroupBox161.Controls.Add(Me.Label659)
        Me.GroupBox161.Controls.Add(Me.Label658)
        Me.GroupBox161.Location = New System.Drawing.Point(10, 32)
        Me.GroupBox161.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96034)
        Me.GroupBox161.Size = New System.Drawing.Size(316, 74)
        Me.GroupBox161.TabIndex = 2
        Me.GroupBox161.TabStop = False
        Me.GroupBox161.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96060)
        '
        'NumericUpDown358
        '
        Me.NumericUpDown358.Location = New System.Drawing.Point(125, 15)
        Me.NumericUpDown358.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown358.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown358.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96072)
        Me.NumericUpDown358.Size = New System.Drawing.Size(48, 21)
        Me.NumericUpDown358.TabIndex = 44
        Me.NumericUpDown358.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RadioButton168
        '
        Me.RadioButton168.AutoSize = True
        Me.RadioButton168.Location = New System.Drawing.Point(173, 44)
        Me.RadioButton168.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96108)
        Me.RadioButton168.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton168.TabIndex = 93
        Me.RadioButton168.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96140)
        Me.RadioButton168.UseVisualStyleBackColor = True
        '
        'NumericUpDown360
        '
        Me.NumericUpDown360.Location = New System.Drawing.Point(125, 42)
        Me.NumericUpDown360.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown360.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96148)
        Me.NumericUpDown360.Size = New System.Drawing.Size(48, 21)
        Me.NumericUpDown360.TabIndex = 71
        '
        'NumericUpDown366
        '
        Me.NumericUpDown366.Location = New System.Drawing.Point(220, 42)
        Me.NumericUpDown366.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown366.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96184)
        Me.NumericUpDown366.Size = New System.Drawing.Size(48, 21)
        Me.NumericUpDown366.TabIndex = 94
        '
        'Label661
        '
        Me.Label661.AutoSize = True
        Me.Label661.Location = New System.Drawing.Point(25, 46)
        Me.Label661.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96220)
        Me.Label661.Size = New System.Drawing.Size(53, 12)
        Me.Label661.TabIndex = 70
        Me.Label661.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96240)
        '
        'RadioButton167
        '
        Me.RadioButton167.AutoSize = True
        Me.RadioButton167.Checked = True
        Me.RadioButton167.Location = New System.Drawing.Point(78, 44)
        Me.RadioButton167.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96252)
        Me.RadioButton167.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton167.TabIndex = 92
        Me.RadioButton167.TabStop = True
        Me.RadioButton167.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96284)
        Me.RadioButton167.UseVisualStyleBackColor = True
        '
        'Label659
        '
        Me.Label659.AutoSize = True
        Me.Label659.Location = New System.Drawing.Point(173, 19)
        Me.Label659.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96292)
        Me.Label659.Size = New System.Drawing.Size(65, 12)
        Me.Label659.TabIndex = 69
        Me.Label659.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96312)
        '
        'Label658
        '
        Me.Label658.AutoSize = True
        Me.Label658.Location = New System.Drawing.Point(108, 19)
        Me.Label658.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96326)
        Me.Label658.Size = New System.Drawing.Size(17, 12)
        Me.Label658.TabIndex = 68
        Me.Label658.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46172)
        '
        'GroupBox160
        '
        Me.GroupBox160.Controls.Add(Me.Panel49)
        Me.GroupBox160.Controls.Add(Me.Panel48)
        Me.GroupBox160.Controls.Add(Me.Panel46)
        Me.GroupBox160.Location = New System.Drawing.Point(10, 106)
        Me.GroupBox160.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96346)
        Me.GroupBox160.Size = New System.Drawing.Size(316, 91)
        Me.GroupBox160.TabIndex = 91
        Me.GroupBox160.TabStop = False
        Me.GroupBox160.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96372)
        '
        'Panel49
        '
        Me.Panel49.Controls.Add(Me.RadioButton166)
        Me.Panel49.Controls.Add(Me.NumericUpDown365)
        Me.Panel49.Controls.Add(Me.RadioButton165)
        Me.Panel49.Controls.Add(Me.CheckBox232)
        Me.Panel49.Controls.Add(Me.NumericUpDown362)
        Me.Panel49.Location = New System.Drawing.Point(6, 63)
        Me.Panel49.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96384)
        Me.Panel49.Size = New System.Drawing.Size(304, 23)
        Me.Panel49.TabIndex = 94
        '
        'RadioButton166
        '
        Me.RadioButton166.AutoSize = True
        Me.RadioButton166.Location = New System.Drawing.Point(167, 3)
        Me.RadioButton166.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96402)
        Me.RadioButton166.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton166.TabIndex = 93
        Me.RadioButton166.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96140)
        Me.RadioButton166.UseVisualStyleBackColor = True
        '
        'NumericUpDown365
        '
        Me.NumericUpDown365.Location = New System.Drawing.Point(214, 1)
        Me.NumericUpDown365.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown365.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96434)
        Me.NumericUpDown365.Size = New System.Drawing.Size(48, 21)
        Me.NumericUpDown365.TabIndex = 94
        '
        'RadioButton165
        '
        Me.RadioButton165.AutoSize = True
        Me.RadioButton165.Checked = True
        Me.RadioButton165.Location = New System.Drawing.Point(72, 3)
        Me.RadioButton165.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96470)
        Me.RadioButton165.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton165.TabIndex = 92
        Me.RadioButton165.TabStop = True
        Me.RadioButton165.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96284)
        Me.RadioButton165.UseVisualStyleBackColor = True
        '
        'CheckBox232
        '
        Me.CheckBox232.AutoSize = True
        Me.CheckBox232.Location = New System.Drawing.Point(6, 3)
        Me.CheckBox232.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96502)
        Me.CheckBox232.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox232.TabIndex = 91
        Me.CheckBox232.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96528)
        Me.CheckBox232.UseVisualStyleBackColor = True
        '
        'NumericUpDown362
        '
        Me.NumericUpDown362.Location = New System.Drawing.Point(119, 1)
        Me.NumericUpDown362.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown362.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96540)
        Me.NumericUpDown362.Size = New System.Drawing.Size(48, 21)
        Me.NumericUpDown362.TabIndex = 90
        '
        'Panel48
        '
        Me.Panel48.Controls.Add(Me.RadioButton164)
        Me.Panel48.Controls.Add(Me.NumericUpDown364)
        Me.Panel48.Controls.Add(Me.RadioButton163)
        Me.Panel48.Controls.Add(Me.CheckBox231)
        Me.Panel48.Controls.Add(Me.NumericUpDown361)
        Me.Panel48.Location = New System.Drawing.Point(6, 40)
        Me.Panel48.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96576)
        Me.Panel48.Size = New System.Drawing.Size(304, 23)
        Me.Panel48.TabIndex = 93
        '
        'RadioButton164
        '
        Me.RadioButton164.AutoSize = True
        Me.RadioButton164.Location = New System.Drawing.Point(167, 3)
        Me.RadioButton164.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96594)
        Me.RadioButton164.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton164.TabIndex = 91
        Me.RadioButton164.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96140)
        Me.RadioButton164.UseVisualStyleBackColor = True
        '
        'NumericUpDown364
        '
        Me.NumericUpDown364.Location = New System.Drawing.Point(214, 1)
        Me.NumericUpDown364.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown364.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96626)
        Me.NumericUpDown364.Size = New System.Drawing.Size(48, 21)
        Me.NumericUpDown364.TabIndex = 92
        '
        'RadioButton163
        '
        Me.RadioButton163.AutoSize = True
        Me.RadioButton163.Checked = True
        Me.RadioButton163.Location = New System.Drawing.Point(72, 3)
        Me.RadioButton163.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96662)
        Me.RadioButton163.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton163.TabIndex = 90
        Me.RadioButton163.TabStop = True
        Me.RadioButton163.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96284)
        Me.RadioButton163.UseVisualStyleBackColor = True
        '
        'CheckBox231
        '
        Me.CheckBox231.AutoSize = True
        Me.CheckBox231.Location = New System.Drawing.Point(6, 3)
        Me.CheckBox231.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96694)
        Me.CheckBox231.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox231.TabIndex = 89
        Me.CheckBox231.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96720)
        Me.CheckBox231.UseVisualStyleBackColor = True
        '
        'NumericUpDown361
        '
        Me.NumericUpDown361.Location = New System.Drawing.Point(119, 1)
        Me.NumericUpDown361.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown361.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96732)
        Me.NumericUpDown361.Size = New System.Drawing.Size(48, 21)
        Me.NumericUpDown361.TabIndex = 88
        '
        'Panel46
        '
        Me.Panel46.Controls.Add(Me.RadioButton162)
        Me.Panel46.Controls.Add(Me.NumericUpDown363)
        Me.Panel46.Controls.Add(Me.RadioButton161)
        Me.Panel46.Controls.Add(Me.NumericUpDown313)
        Me.Panel46.Controls.Add(Me.CheckBox230)
        Me.Panel46.Location = New System.Drawing.Point(6, 17)
        Me.Panel46.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96768)
        Me.Panel46.Size = New System.Drawing.Size(304, 23)
        Me.Panel46.TabIndex = 92
        '
        'RadioButton162
        '
        Me.RadioButton162.AutoSize = True
        Me.RadioButton162.Location = New System.Drawing.Point(167, 3)
        Me.RadioButton162.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96786)
        Me.RadioButton162.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton162.TabIndex = 87
        Me.RadioButton162.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96140)
        Me.RadioButton162.UseVisualStyleBackColor = True
        '
        'NumericUpDown363
        '
        Me.NumericUpDown363.Location = New System.Drawing.Point(214, 1)
        Me.NumericUpDown363.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown363.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96818)
        Me.NumericUpDown363.Size = New System.Drawing.Size(48, 21)
        Me.NumericUpDown363.TabIndex = 88
        '
        'RadioButton161
        '
        Me.RadioButton161.AutoSize = True
        Me.RadioButton161.Checked = True
        Me.RadioButton161.Location = New System.Drawing.Point(72, 3)
        Me.RadioButton161.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96854)
        Me.RadioButton161.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton161.TabIndex = 0
        Me.RadioButton161.TabStop = True
        Me.RadioButton161.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96284)
        Me.RadioButton161.UseVisualStyleBackColor = True
        '
        'NumericUpDown313
        '
        Me.NumericUpDown313.Location = New System.Drawing.Point(119, 1)
        Me.NumericUpDown313.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown313.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96886)
        Me.NumericUpDown313.Size = New System.Drawing.Size(48, 21)
        Me.NumericUpDown313.TabIndex = 86
        '
        'CheckBox230
        '
        Me.CheckBox230.AutoSize = True
        Me.CheckBox230.Location = New System.Drawing.Point(6, 3)
        Me.CheckBox230.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96922)
        Me.CheckBox230.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox230.TabIndex = 0
        Me.CheckBox230.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96948)
        Me.CheckBox230.UseVisualStyleBackColor = True
        '
        'CheckBox229
        '
        Me.CheckBox229.AutoSize = True
        Me.CheckBox229.Location = New System.Drawing.Point(102, 8)
        Me.CheckBox229.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96960)
        Me.CheckBox229.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox229.TabIndex = 84
        Me.CheckBox229.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(96986)
        Me.CheckBox229.UseVisualStyleBackColor = True
        '
        'Label655
        '
        Me.Label655.AutoSize = True
        Me.Label655.Location = New System.Drawing.Point(204, 10)
        Me.Label655.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(97002)
        Me.Label655.Size = New System.Drawing.Size(53, 12)
        Me.Label655.TabIndex = 83
        Me.Label655.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(97022)
        '
        'NumericUpDown312
        '
        Me.NumericUpDown312.Location = New System.Drawing.Point(257, 6)
        Me.NumericUpDown312.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown312.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown312.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(97034)
        Me.NumericUpDown312.Size = New System.Drawing.Size(48, 21)
        Me.NumericUpDown312.TabIndex = 82
        Me.NumericUpDown312.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button570
        '
        Me.Button570.Location = New System.Drawing.Point(48, 235)
        Me.Button570.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(97070)
        Me.Button570.Size = New System.Drawing.Size(135, 25)
        Me.Button570.TabIndex = 81
        Me.Button570.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(83848)
        Me.Button570.UseVisualStyleBackColor = True
        Me.Button570.Visible = False
        '
        'CheckBox228
        '
        Me.CheckBox228.AutoSize = True
        Me.CheckBox228.Location = New System.Drawing.Point(185, 240)
        Me.CheckBox228.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(97092)
        Me.CheckBox228.Size = New System.Drawing.Size(132, 16)
        Me.CheckBox228.TabIndex = 80
        Me.CheckBox228.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(82466)
        Me.CheckBox228.UseVisualStyleBackColor = True
        Me.CheckBox228.Visible = False
        '
        'Button571
        '
        Me.Button571.Location = New System.Drawing.Point(10, 4)
        Me.Button571.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(97118)
        Me.Button571.Size = New System.Drawing.Size(86, 25)
        Me.Button571.TabIndex = 67
        Me.Button571.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(77244)
        Me.Button571.UseVisualStyleBackColor = True
        '
        'Label657
        '
        Me.Label657.AutoSize = True
        Me.Label657.Location = New System.Drawing.Point(183, 207)
        Me.Label657.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(97140)
        Me.Label657.Size = New System.Drawing.Size(11, 12)
        Me.Label657.TabIndex = 77
        Me.Label657.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'NumericUpDown357
        '
        Me.NumericUpDown357.Location = New System.Drawing.Point(194, 203)
        Me.NumericUpDown357.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown357.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(97160)
    End Sub
End Class
