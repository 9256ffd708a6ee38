Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart34()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'DataGridView4
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn83, Me.DataGridViewCheckBoxColumn25})
        Me.DataGridView4.EnableHeadersVisualStyles = False
        Me.DataGridView4.Location = New System.Drawing.Point(3, 17)
        Me.DataGridView4.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(57744)
        Me.DataGridView4.RowHeadersVisible = False
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView4.RowsDefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridView4.RowTemplate.Height = 18
        Me.DataGridView4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView4.Size = New System.Drawing.Size(397, 161)
        Me.DataGridView4.TabIndex = 89
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn43.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46820)
        Me.DataGridViewTextBoxColumn43.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(57774)
        Me.DataGridViewTextBoxColumn43.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn43.Width = 35
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn46.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52354)
        Me.DataGridViewTextBoxColumn46.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(57832)
        Me.DataGridViewTextBoxColumn46.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn83.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11932)
        Me.DataGridViewTextBoxColumn83.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(57890)
        Me.DataGridViewTextBoxColumn83.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn83.Width = 60
        '
        'DataGridViewCheckBoxColumn25
        '
        Me.DataGridViewCheckBoxColumn25.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewCheckBoxColumn25.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn25.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146)
        Me.DataGridViewCheckBoxColumn25.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(57948)
        Me.DataGridViewCheckBoxColumn25.Width = 35
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Location = New System.Drawing.Point(22, 189)
        Me.Label266.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58008)
        Me.Label266.Size = New System.Drawing.Size(53, 12)
        Me.Label266.TabIndex = 88
        Me.Label266.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1032)
        '
        'Button287
        '
        Me.Button287.Location = New System.Drawing.Point(22, 210)
        Me.Button287.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58028)
        Me.Button287.Size = New System.Drawing.Size(40, 23)
        Me.Button287.TabIndex = 87
        Me.Button287.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11316)
        Me.Button287.UseVisualStyleBackColor = True
        '
        'Button288
        '
        Me.Button288.Location = New System.Drawing.Point(154, 210)
        Me.Button288.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58050)
        Me.Button288.Size = New System.Drawing.Size(27, 23)
        Me.Button288.TabIndex = 86
        Me.Button288.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52248)
        Me.Button288.UseVisualStyleBackColor = True
        '
        'Button352
        '
        Me.Button352.Location = New System.Drawing.Point(127, 210)
        Me.Button352.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58072)
        Me.Button352.Size = New System.Drawing.Size(27, 23)
        Me.Button352.TabIndex = 85
        Me.Button352.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52276)
        Me.Button352.UseVisualStyleBackColor = True
        '
        'Button353
        '
        Me.Button353.Location = New System.Drawing.Point(224, 210)
        Me.Button353.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58094)
        Me.Button353.Size = New System.Drawing.Size(61, 23)
        Me.Button353.TabIndex = 84
        Me.Button353.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(48278)
        Me.Button353.UseVisualStyleBackColor = True
        '
        'Button401
        '
        Me.Button401.Location = New System.Drawing.Point(187, 210)
        Me.Button401.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58116)
        Me.Button401.Size = New System.Drawing.Size(37, 23)
        Me.Button401.TabIndex = 83
        Me.Button401.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52198)
        Me.Button401.UseVisualStyleBackColor = True
        '
        'Label492
        '
        Me.Label492.AutoSize = True
        Me.Label492.Location = New System.Drawing.Point(112, 189)
        Me.Label492.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58138)
        Me.Label492.Size = New System.Drawing.Size(11, 12)
        Me.Label492.TabIndex = 80
        Me.Label492.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'NumericUpDown126
        '
        Me.NumericUpDown126.Location = New System.Drawing.Point(75, 185)
        Me.NumericUpDown126.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown126.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58158)
        Me.NumericUpDown126.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown126.TabIndex = 81
        '
        'NumericUpDown127
        '
        Me.NumericUpDown127.Location = New System.Drawing.Point(123, 185)
        Me.NumericUpDown127.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown127.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58194)
        Me.NumericUpDown127.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown127.TabIndex = 82
        Me.NumericUpDown127.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBox73
        '
        Me.ComboBox73.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox73.FormattingEnabled = True
        Me.ComboBox73.Items.AddRange(New Object() {vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3658), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3664), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3670), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3676), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11678), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11686), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11694), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3734), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3742), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3822), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11702), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11712), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11722), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11732)})
        Me.ComboBox73.Location = New System.Drawing.Point(79, 211)
        Me.ComboBox73.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58230)
        Me.ComboBox73.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox73.TabIndex = 79
        '
        'Label511
        '
        Me.Label511.AutoSize = True
        Me.Label511.Location = New System.Drawing.Point(62, 215)
        Me.Label511.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58254)
        Me.Label511.Size = New System.Drawing.Size(17, 12)
        Me.Label511.TabIndex = 78
        Me.Label511.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11786)
        '
        'GroupBox69
        '
        Me.GroupBox69.Controls.Add(Me.TabControl8)
        Me.GroupBox69.Location = New System.Drawing.Point(5, 55)
        Me.GroupBox69.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58274)
        Me.GroupBox69.Size = New System.Drawing.Size(412, 404)
        Me.GroupBox69.TabIndex = 25
        Me.GroupBox69.TabStop = False
        Me.GroupBox69.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52972)
        '
        'TabControl8
        '
        Me.TabControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl8.Location = New System.Drawing.Point(3, 17)
        Me.TabControl8.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58298)
        Me.TabControl8.SelectedIndex = 0
        Me.TabControl8.Size = New System.Drawing.Size(406, 384)
        Me.TabControl8.TabIndex = 0
        '
        'Button406
        '
        Me.Button406.Location = New System.Drawing.Point(84, 463)
        Me.Button406.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58324)
        Me.Button406.Size = New System.Drawing.Size(86, 23)
        Me.Button406.TabIndex = 56
        Me.Button406.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55028)
        Me.Button406.UseVisualStyleBackColor = True
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.Button219)
        Me.TabPage17.Controls.Add(Me.ComboBox60)
        Me.TabPage17.Controls.Add(Me.Button220)
        Me.TabPage17.Controls.Add(Me.Button221)
        Me.TabPage17.Controls.Add(Me.Button222)
        Me.TabPage17.Controls.Add(Me.Button291)
        Me.TabPage17.Controls.Add(Me.GroupBox64)
        Me.TabPage17.Controls.Add(Me.GroupBox116)
        Me.TabPage17.Controls.Add(Me.GroupBox54)
        Me.TabPage17.Controls.Add(Me.GroupBox55)
        Me.TabPage17.Controls.Add(Me.GroupBox65)
        Me.TabPage17.Controls.Add(Me.Button407)
        Me.TabPage17.Location = New System.Drawing.Point(4, 49)
        Me.TabPage17.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58346)
        Me.TabPage17.Size = New System.Drawing.Size(830, 492)
        Me.TabPage17.TabIndex = 3
        Me.TabPage17.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(6356)
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'Button219
        '
        Me.Button219.Location = New System.Drawing.Point(167, 462)
        Me.Button219.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58368)
        Me.Button219.Size = New System.Drawing.Size(22, 23)
        Me.Button219.TabIndex = 42
        Me.Button219.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51890)
        Me.Button219.UseVisualStyleBackColor = True
        '
        'ComboBox60
        '
        Me.ComboBox60.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox60.FormattingEnabled = True
        Me.ComboBox60.Items.AddRange(New Object() {vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51896), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51908), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51920)})
        Me.ComboBox60.Location = New System.Drawing.Point(247, 463)
        Me.ComboBox60.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58390)
        Me.ComboBox60.Size = New System.Drawing.Size(78, 20)
        Me.ComboBox60.TabIndex = 41
        '
        'Button220
        '
        Me.Button220.Location = New System.Drawing.Point(325, 462)
        Me.Button220.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58414)
        Me.Button220.Size = New System.Drawing.Size(86, 23)
        Me.Button220.TabIndex = 40
        Me.Button220.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51980)
        Me.Button220.UseVisualStyleBackColor = True
        '
        'Button221
        '
        Me.Button221.Location = New System.Drawing.Point(43, 462)
        Me.Button221.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58436)
        Me.Button221.Size = New System.Drawing.Size(38, 23)
        Me.Button221.TabIndex = 39
        Me.Button221.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(15160)
        Me.Button221.UseVisualStyleBackColor = True
        '
        'Button222
        '
        Me.Button222.Location = New System.Drawing.Point(5, 462)
        Me.Button222.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58458)
        Me.Button222.Size = New System.Drawing.Size(38, 23)
        Me.Button222.TabIndex = 38
        Me.Button222.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(15132)
        Me.Button222.UseVisualStyleBackColor = True
        '
        'Button291
        '
        Me.Button291.Location = New System.Drawing.Point(189, 462)
        Me.Button291.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58480)
        Me.Button291.Size = New System.Drawing.Size(58, 23)
        Me.Button291.TabIndex = 37
        Me.Button291.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52124)
        Me.Button291.UseVisualStyleBackColor = True
        '
        'GroupBox64
        '
        Me.GroupBox64.Controls.Add(Me.Label234)
        Me.GroupBox64.Controls.Add(Me.NumericUpDown88)
        Me.GroupBox64.Controls.Add(Me.NumericUpDown89)
        Me.GroupBox64.Controls.Add(Me.Label273)
        Me.GroupBox64.Controls.Add(Me.Label274)
        Me.GroupBox64.Controls.Add(Me.Button294)
        Me.GroupBox64.Controls.Add(Me.CheckBox156)
        Me.GroupBox64.Controls.Add(Me.Label437)
        Me.GroupBox64.Controls.Add(Me.NumericUpDown255)
        Me.GroupBox64.Controls.Add(Me.NumericUpDown256)
        Me.GroupBox64.Controls.Add(Me.Label438)
        Me.GroupBox64.Controls.Add(Me.Label439)
        Me.GroupBox64.Location = New System.Drawing.Point(423, 55)
        Me.GroupBox64.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58502)
        Me.GroupBox64.Size = New System.Drawing.Size(403, 53)
        Me.GroupBox64.TabIndex = 35
        Me.GroupBox64.TabStop = False
        Me.GroupBox64.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52580)
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Location = New System.Drawing.Point(243, 25)
        Me.Label234.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58526)
        Me.Label234.Size = New System.Drawing.Size(17, 12)
        Me.Label234.TabIndex = 27
        Me.Label234.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52612)
        '
        'NumericUpDown88
        '
        Me.NumericUpDown88.Location = New System.Drawing.Point(214, 21)
        Me.NumericUpDown88.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown88.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown88.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58546)
        Me.NumericUpDown88.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown88.TabIndex = 26
        Me.NumericUpDown88.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown89
        '
        Me.NumericUpDown89.Location = New System.Drawing.Point(174, 21)
        Me.NumericUpDown89.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown89.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown89.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58580)
        Me.NumericUpDown89.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown89.TabIndex = 25
        Me.NumericUpDown89.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Location = New System.Drawing.Point(203, 25)
        Me.Label273.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58614)
        Me.Label273.Size = New System.Drawing.Size(11, 12)
        Me.Label273.TabIndex = 24
        Me.Label273.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Location = New System.Drawing.Point(145, 25)
        Me.Label274.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58634)
        Me.Label274.Size = New System.Drawing.Size(29, 12)
        Me.Label274.TabIndex = 23
        Me.Label274.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52730)
        '
        'Button294
        '
        Me.Button294.Location = New System.Drawing.Point(332, 20)
        Me.Button294.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58654)
        Me.Button294.Size = New System.Drawing.Size(65, 23)
        Me.Button294.TabIndex = 20
        Me.Button294.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52760)
        Me.Button294.UseVisualStyleBackColor = True
        '
        'CheckBox156
        '
        Me.CheckBox156.AutoSize = True
        Me.CheckBox156.Location = New System.Drawing.Point(260, 23)
        Me.CheckBox156.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58676)
        Me.CheckBox156.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox156.TabIndex = 22
        Me.CheckBox156.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49350)
        Me.CheckBox156.UseVisualStyleBackColor = True
        '
        'Label437
        '
        Me.Label437.AutoSize = True
        Me.Label437.Location = New System.Drawing.Point(104, 25)
        Me.Label437.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58702)
        Me.Label437.Size = New System.Drawing.Size(41, 12)
        Me.Label437.TabIndex = 16
        Me.Label437.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52818)
        '
        'NumericUpDown255
        '
        Me.NumericUpDown255.Location = New System.Drawing.Point(75, 21)
        Me.NumericUpDown255.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown255.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown255.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58722)
        Me.NumericUpDown255.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown255.TabIndex = 15
        Me.NumericUpDown255.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown256
        '
        Me.NumericUpDown256.Location = New System.Drawing.Point(35, 21)
        Me.NumericUpDown256.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown256.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown256.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58758)
        Me.NumericUpDown256.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown256.TabIndex = 14
        Me.NumericUpDown256.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label438
        '
        Me.Label438.AutoSize = True
        Me.Label438.Location = New System.Drawing.Point(64, 25)
        Me.Label438.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58794)
        Me.Label438.Size = New System.Drawing.Size(11, 12)
        Me.Label438.TabIndex = 13
        Me.Label438.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'Label439
        '
        Me.Label439.AutoSize = True
        Me.Label439.Location = New System.Drawing.Point(6, 25)
        Me.Label439.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58814)
        Me.Label439.Size = New System.Drawing.Size(29, 12)
        Me.Label439.TabIndex = 12
        Me.Label439.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52940)
        '
        'GroupBox116
        '
        Me.GroupBox116.Controls.Add(Me.CheckBox173)
        Me.GroupBox116.Controls.Add(Me.Label276)
        Me.GroupBox116.Controls.Add(Me.Label277)
        Me.GroupBox116.Controls.Add(Me.NumericUpDown114)
        Me.GroupBox116.Controls.Add(Me.Label278)
        Me.GroupBox116.Controls.Add(Me.Button295)
        Me.GroupBox116.Controls.Add(Me.Label279)
        Me.GroupBox116.Controls.Add(Me.Label280)
        Me.GroupBox116.Controls.Add(Me.Label281)
        Me.GroupBox116.Controls.Add(Me.Label282)
        Me.GroupBox116.Controls.Add(Me.NumericUpDown115)
        Me.GroupBox116.Controls.Add(Me.NumericUpDown116)
        Me.GroupBox116.Controls.Add(Me.Label288)
        Me.GroupBox116.Controls.Add(Me.NumericUpDown117)
        Me.GroupBox116.Controls.Add(Me.NumericUpDown123)
        Me.GroupBox116.Controls.Add(Me.NumericUpDown124)
        Me.GroupBox116.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox116.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58834)
        Me.GroupBox116.Size = New System.Drawing.Size(821, 44)
        Me.GroupBox116.TabIndex = 34
        Me.GroupBox116.TabStop = False
        Me.GroupBox116.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53034)
        '
        'CheckBox173
        '
        Me.CheckBox173.AutoSize = True
        Me.CheckBox173.Location = New System.Drawing.Point(667, 16)
        Me.CheckBox173.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58860)
        Me.CheckBox173.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox173.TabIndex = 70
        Me.CheckBox173.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53072)
        Me.CheckBox173.UseVisualStyleBackColor = True
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Location = New System.Drawing.Point(401, 18)
        Me.Label276.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58886)
        Me.Label276.Size = New System.Drawing.Size(17, 12)
        Me.Label276.TabIndex = 66
        Me.Label276.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53104)
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Location = New System.Drawing.Point(513, 18)
        Me.Label277.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58906)
        Me.Label277.Size = New System.Drawing.Size(17, 12)
        Me.Label277.TabIndex = 65
        Me.Label277.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53130)
        '
        'NumericUpDown114
        '
        Me.NumericUpDown114.Location = New System.Drawing.Point(484, 14)
        Me.NumericUpDown114.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown114.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown114.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58926)
        Me.NumericUpDown114.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown114.TabIndex = 64
        Me.NumericUpDown114.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Location = New System.Drawing.Point(247, 18)
        Me.Label278.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58962)
        Me.Label278.Size = New System.Drawing.Size(11, 12)
        Me.Label278.TabIndex = 62
        Me.Label278.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53190)
        '
        'Button295
        '
        Me.Button295.Location = New System.Drawing.Point(750, 13)
        Me.Button295.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(58982)
        Me.Button295.Size = New System.Drawing.Size(65, 23)
        Me.Button295.TabIndex = 11
        Me.Button295.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53218)
        Me.Button295.UseVisualStyleBackColor = True
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Location = New System.Drawing.Point(113, 18)
        Me.Label279.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59004)
        Me.Label279.Size = New System.Drawing.Size(41, 12)
        Me.Label279.TabIndex = 63
        Me.Label279.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53250)
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Location = New System.Drawing.Point(7, 18)
        Me.Label280.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59024)
        Me.Label280.Size = New System.Drawing.Size(53, 12)
        Me.Label280.TabIndex = 58
        Me.Label280.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53280)
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Location = New System.Drawing.Point(267, 18)
        Me.Label281.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59044)
        Me.Label281.Size = New System.Drawing.Size(77, 12)
        Me.Label281.TabIndex = 59
        Me.Label281.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53312)
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Location = New System.Drawing.Point(456, 18)
        Me.Label282.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59064)
        Me.Label282.Size = New System.Drawing.Size(17, 12)
        Me.Label282.TabIndex = 60
        Me.Label282.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53348)
        '
        'NumericUpDown115
        '
        Me.NumericUpDown115.Location = New System.Drawing.Point(418, 14)
        Me.NumericUpDown115.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown115.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown115.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59084)
        Me.NumericUpDown115.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown115.TabIndex = 57
        Me.NumericUpDown115.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown116
        '
        Me.NumericUpDown116.Location = New System.Drawing.Point(344, 14)
        Me.NumericUpDown116.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown116.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown116.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59120)
        Me.NumericUpDown116.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown116.TabIndex = 56
        Me.NumericUpDown116.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Location = New System.Drawing.Point(192, 18)
        Me.Label288.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59156)
        Me.Label288.Size = New System.Drawing.Size(17, 12)
        Me.Label288.TabIndex = 55
        Me.Label288.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53442)
        '
        'NumericUpDown117
        '
        Me.NumericUpDown117.Location = New System.Drawing.Point(209, 14)
        Me.NumericUpDown117.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59176)
        Me.NumericUpDown117.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown117.TabIndex = 54
        Me.NumericUpDown117.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown123
        '
        Me.NumericUpDown123.Location = New System.Drawing.Point(154, 14)
        Me.NumericUpDown123.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59212)
        Me.NumericUpDown123.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown123.TabIndex = 53
        Me.NumericUpDown123.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown124
        '
        Me.NumericUpDown124.Location = New System.Drawing.Point(60, 14)
        Me.NumericUpDown124.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.NumericUpDown124.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown124.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59248)
        Me.NumericUpDown124.Size = New System.Drawing.Size(47, 21)
        Me.NumericUpDown124.TabIndex = 52
        Me.NumericUpDown124.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox54
        '
        Me.GroupBox54.Controls.Add(Me.TextBox103)
        Me.GroupBox54.Location = New System.Drawing.Point(423, 369)
        Me.GroupBox54.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59284)
        Me.GroupBox54.Size = New System.Drawing.Size(403, 119)
        Me.GroupBox54.TabIndex = 33
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52066)
        '
        'TextBox103
        '
        Me.TextBox103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox103.Location = New System.Drawing.Point(3, 17)
        Me.TextBox103.Multiline = True
        Me.TextBox103.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59308)
        Me.TextBox103.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox103.Size = New System.Drawing.Size(397, 99)
        Me.TextBox103.TabIndex = 0
        '
        'GroupBox55
        '
        Me.GroupBox55.Controls.Add(Me.Label235)
        Me.GroupBox55.Controls.Add(Me.Button292)
        Me.GroupBox55.Controls.Add(Me.Button293)
        Me.GroupBox55.Controls.Add(Me.Button354)
        Me.GroupBox55.Controls.Add(Me.Button355)
        Me.GroupBox55.Controls.Add(Me.Label493)
        Me.GroupBox55.Controls.Add(Me.NumericUpDown86)
        Me.GroupBox55.Controls.Add(Me.NumericUpDown87)
        Me.GroupBox55.Controls.Add(Me.DataGridView5)
        Me.GroupBox55.Location = New System.Drawing.Point(423, 121)
        Me.GroupBox55.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59332)
        Me.GroupBox55.Size = New System.Drawing.Size(403, 242)
        Me.GroupBox55.TabIndex = 27
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52198)
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Location = New System.Drawing.Point(181, 215)
        Me.Label235.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59356)
        Me.Label235.Size = New System.Drawing.Size(29, 12)
        Me.Label235.TabIndex = 36
        Me.Label235.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146)
        '
        'Button292
        '
        Me.Button292.Location = New System.Drawing.Point(154, 210)
        Me.Button292.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59376)
        Me.Button292.Size = New System.Drawing.Size(27, 23)
        Me.Button292.TabIndex = 35
        Me.Button292.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52248)
        Me.Button292.UseVisualStyleBackColor = True
        '
        'Button293
        '
        Me.Button293.Location = New System.Drawing.Point(127, 210)
        Me.Button293.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59398)
        Me.Button293.Size = New System.Drawing.Size(27, 23)
        Me.Button293.TabIndex = 34
        Me.Button293.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52276)
        Me.Button293.UseVisualStyleBackColor = True
        '
        'Button354
        '
        Me.Button354.Location = New System.Drawing.Point(332, 210)
        Me.Button354.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59420)
        Me.Button354.Size = New System.Drawing.Size(61, 23)
        Me.Button354.TabIndex = 33
        Me.Button354.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(48278)
        Me.Button354.UseVisualStyleBackColor = True
        '
        'Button355
        '
        Me.Button355.Location = New System.Drawing.Point(295, 210)
        Me.Button355.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59442)
        Me.Button355.Size = New System.Drawing.Size(37, 23)
        Me.Button355.TabIndex = 32
        Me.Button355.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52198)
        Me.Button355.UseVisualStyleBackColor = True
        '
        'Label493
        '
        Me.Label493.AutoSize = True
        Me.Label493.Location = New System.Drawing.Point(247, 215)
        Me.Label493.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59464)
        Me.Label493.Size = New System.Drawing.Size(11, 12)
        Me.Label493.TabIndex = 29
        Me.Label493.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'NumericUpDown86
        '
        Me.NumericUpDown86.Location = New System.Drawing.Point(210, 211)
        Me.NumericUpDown86.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown86.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59484)
        Me.NumericUpDown86.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown86.TabIndex = 30
        Me.NumericUpDown86.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown87
        '
        Me.NumericUpDown87.Location = New System.Drawing.Point(258, 211)
        Me.NumericUpDown87.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown87.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59518)
        Me.NumericUpDown87.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown87.TabIndex = 31
        Me.NumericUpDown87.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DataGridView5
        '
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.AllowUserToDeleteRows = False
        Me.DataGridView5.AllowUserToResizeColumns = False
        Me.DataGridView5.AllowUserToResizeRows = False
        Me.DataGridView5.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView5.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewCheckBoxColumn26})
    End Sub
End Class
