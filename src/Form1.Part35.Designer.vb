Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart35()
        Dim DataGridViewCellStyle197 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle198 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle199 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DataGridView5.EnableHeadersVisualStyles = False
        Me.DataGridView5.Location = New System.Drawing.Point(3, 17)
        Me.DataGridView5.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59552)
        Me.DataGridView5.RowHeadersVisible = False
        DataGridViewCellStyle197.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle197.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle197.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView5.RowsDefaultCellStyle = DataGridViewCellStyle197
        Me.DataGridView5.RowTemplate.Height = 18
        Me.DataGridView5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView5.Size = New System.Drawing.Size(397, 187)
        Me.DataGridView5.TabIndex = 12
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn49.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46820)
        Me.DataGridViewTextBoxColumn49.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59582)
        Me.DataGridViewTextBoxColumn49.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn49.Width = 35
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn50.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52354)
        Me.DataGridViewTextBoxColumn50.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59640)
        Me.DataGridViewTextBoxColumn50.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn26
        '
        Me.DataGridViewCheckBoxColumn26.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewCheckBoxColumn26.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn26.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146)
        Me.DataGridViewCheckBoxColumn26.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59698)
        Me.DataGridViewCheckBoxColumn26.Width = 35
        '
        'GroupBox65
        '
        Me.GroupBox65.Controls.Add(Me.TabControl7)
        Me.GroupBox65.Location = New System.Drawing.Point(5, 55)
        Me.GroupBox65.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59758)
        Me.GroupBox65.Size = New System.Drawing.Size(412, 404)
        Me.GroupBox65.TabIndex = 25
        Me.GroupBox65.TabStop = False
        Me.GroupBox65.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52972)
        '
        'TabControl7
        '
        Me.TabControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl7.Location = New System.Drawing.Point(3, 17)
        Me.TabControl7.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59782)
        Me.TabControl7.SelectedIndex = 0
        Me.TabControl7.Size = New System.Drawing.Size(406, 384)
        Me.TabControl7.TabIndex = 0
        '
        'Button407
        '
        Me.Button407.Location = New System.Drawing.Point(81, 462)
        Me.Button407.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59808)
        Me.Button407.Size = New System.Drawing.Size(86, 23)
        Me.Button407.TabIndex = 36
        Me.Button407.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55028)
        Me.Button407.UseVisualStyleBackColor = True
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.Button227)
        Me.TabPage18.Controls.Add(Me.ComboBox61)
        Me.TabPage18.Controls.Add(Me.Button228)
        Me.TabPage18.Controls.Add(Me.Button229)
        Me.TabPage18.Controls.Add(Me.Button230)
        Me.TabPage18.Controls.Add(Me.Button296)
        Me.TabPage18.Controls.Add(Me.GroupBox71)
        Me.TabPage18.Controls.Add(Me.GroupBox117)
        Me.TabPage18.Controls.Add(Me.GroupBox56)
        Me.TabPage18.Controls.Add(Me.GroupBox70)
        Me.TabPage18.Controls.Add(Me.GroupBox72)
        Me.TabPage18.Controls.Add(Me.Button408)
        Me.TabPage18.Location = New System.Drawing.Point(4, 49)
        Me.TabPage18.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59830)
        Me.TabPage18.Size = New System.Drawing.Size(830, 492)
        Me.TabPage18.TabIndex = 4
        Me.TabPage18.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(6208)
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'Button227
        '
        Me.Button227.Location = New System.Drawing.Point(167, 462)
        Me.Button227.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59852)
        Me.Button227.Size = New System.Drawing.Size(22, 23)
        Me.Button227.TabIndex = 42
        Me.Button227.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51890)
        Me.Button227.UseVisualStyleBackColor = True
        '
        'ComboBox61
        '
        Me.ComboBox61.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox61.FormattingEnabled = True
        Me.ComboBox61.Items.AddRange(New Object() {vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51896), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51908), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51920)})
        Me.ComboBox61.Location = New System.Drawing.Point(247, 463)
        Me.ComboBox61.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59874)
        Me.ComboBox61.Size = New System.Drawing.Size(78, 20)
        Me.ComboBox61.TabIndex = 41
        '
        'Button228
        '
        Me.Button228.Location = New System.Drawing.Point(325, 462)
        Me.Button228.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59898)
        Me.Button228.Size = New System.Drawing.Size(86, 23)
        Me.Button228.TabIndex = 40
        Me.Button228.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51980)
        Me.Button228.UseVisualStyleBackColor = True
        '
        'Button229
        '
        Me.Button229.Location = New System.Drawing.Point(43, 462)
        Me.Button229.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59920)
        Me.Button229.Size = New System.Drawing.Size(38, 23)
        Me.Button229.TabIndex = 39
        Me.Button229.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(15160)
        Me.Button229.UseVisualStyleBackColor = True
        '
        'Button230
        '
        Me.Button230.Location = New System.Drawing.Point(5, 462)
        Me.Button230.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59942)
        Me.Button230.Size = New System.Drawing.Size(38, 23)
        Me.Button230.TabIndex = 38
        Me.Button230.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(15132)
        Me.Button230.UseVisualStyleBackColor = True
        '
        'Button296
        '
        Me.Button296.Location = New System.Drawing.Point(189, 462)
        Me.Button296.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59964)
        Me.Button296.Size = New System.Drawing.Size(58, 23)
        Me.Button296.TabIndex = 37
        Me.Button296.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52124)
        Me.Button296.UseVisualStyleBackColor = True
        '
        'GroupBox71
        '
        Me.GroupBox71.Controls.Add(Me.Label283)
        Me.GroupBox71.Controls.Add(Me.NumericUpDown120)
        Me.GroupBox71.Controls.Add(Me.NumericUpDown121)
        Me.GroupBox71.Controls.Add(Me.Label284)
        Me.GroupBox71.Controls.Add(Me.Label290)
        Me.GroupBox71.Controls.Add(Me.Button299)
        Me.GroupBox71.Controls.Add(Me.CheckBox157)
        Me.GroupBox71.Controls.Add(Me.Label441)
        Me.GroupBox71.Controls.Add(Me.NumericUpDown257)
        Me.GroupBox71.Controls.Add(Me.NumericUpDown258)
        Me.GroupBox71.Controls.Add(Me.Label443)
        Me.GroupBox71.Controls.Add(Me.Label444)
        Me.GroupBox71.Location = New System.Drawing.Point(423, 55)
        Me.GroupBox71.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(59986)
        Me.GroupBox71.Size = New System.Drawing.Size(403, 53)
        Me.GroupBox71.TabIndex = 35
        Me.GroupBox71.TabStop = False
        Me.GroupBox71.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52580)
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Location = New System.Drawing.Point(243, 25)
        Me.Label283.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60010)
        Me.Label283.Size = New System.Drawing.Size(17, 12)
        Me.Label283.TabIndex = 27
        Me.Label283.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52612)
        '
        'NumericUpDown120
        '
        Me.NumericUpDown120.Location = New System.Drawing.Point(214, 21)
        Me.NumericUpDown120.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown120.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown120.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60030)
        Me.NumericUpDown120.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown120.TabIndex = 26
        Me.NumericUpDown120.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown121
        '
        Me.NumericUpDown121.Location = New System.Drawing.Point(174, 21)
        Me.NumericUpDown121.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown121.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown121.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60066)
        Me.NumericUpDown121.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown121.TabIndex = 25
        Me.NumericUpDown121.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Location = New System.Drawing.Point(203, 25)
        Me.Label284.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60102)
        Me.Label284.Size = New System.Drawing.Size(11, 12)
        Me.Label284.TabIndex = 24
        Me.Label284.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Location = New System.Drawing.Point(145, 25)
        Me.Label290.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60122)
        Me.Label290.Size = New System.Drawing.Size(29, 12)
        Me.Label290.TabIndex = 23
        Me.Label290.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52730)
        '
        'Button299
        '
        Me.Button299.Location = New System.Drawing.Point(332, 20)
        Me.Button299.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60142)
        Me.Button299.Size = New System.Drawing.Size(65, 23)
        Me.Button299.TabIndex = 20
        Me.Button299.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52760)
        Me.Button299.UseVisualStyleBackColor = True
        '
        'CheckBox157
        '
        Me.CheckBox157.AutoSize = True
        Me.CheckBox157.Location = New System.Drawing.Point(260, 23)
        Me.CheckBox157.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60164)
        Me.CheckBox157.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox157.TabIndex = 22
        Me.CheckBox157.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49350)
        Me.CheckBox157.UseVisualStyleBackColor = True
        '
        'Label441
        '
        Me.Label441.AutoSize = True
        Me.Label441.Location = New System.Drawing.Point(104, 25)
        Me.Label441.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60190)
        Me.Label441.Size = New System.Drawing.Size(41, 12)
        Me.Label441.TabIndex = 16
        Me.Label441.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52818)
        '
        'NumericUpDown257
        '
        Me.NumericUpDown257.Location = New System.Drawing.Point(75, 21)
        Me.NumericUpDown257.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown257.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown257.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60210)
        Me.NumericUpDown257.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown257.TabIndex = 15
        Me.NumericUpDown257.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown258
        '
        Me.NumericUpDown258.Location = New System.Drawing.Point(35, 21)
        Me.NumericUpDown258.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown258.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown258.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60246)
        Me.NumericUpDown258.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown258.TabIndex = 14
        Me.NumericUpDown258.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label443
        '
        Me.Label443.AutoSize = True
        Me.Label443.Location = New System.Drawing.Point(64, 25)
        Me.Label443.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60282)
        Me.Label443.Size = New System.Drawing.Size(11, 12)
        Me.Label443.TabIndex = 13
        Me.Label443.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'Label444
        '
        Me.Label444.AutoSize = True
        Me.Label444.Location = New System.Drawing.Point(6, 25)
        Me.Label444.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60302)
        Me.Label444.Size = New System.Drawing.Size(29, 12)
        Me.Label444.TabIndex = 12
        Me.Label444.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52940)
        '
        'GroupBox117
        '
        Me.GroupBox117.Controls.Add(Me.CheckBox174)
        Me.GroupBox117.Controls.Add(Me.Label289)
        Me.GroupBox117.Controls.Add(Me.Label291)
        Me.GroupBox117.Controls.Add(Me.NumericUpDown138)
        Me.GroupBox117.Controls.Add(Me.Label292)
        Me.GroupBox117.Controls.Add(Me.Button300)
        Me.GroupBox117.Controls.Add(Me.Label293)
        Me.GroupBox117.Controls.Add(Me.Label294)
        Me.GroupBox117.Controls.Add(Me.Label295)
        Me.GroupBox117.Controls.Add(Me.Label296)
        Me.GroupBox117.Controls.Add(Me.NumericUpDown139)
        Me.GroupBox117.Controls.Add(Me.NumericUpDown140)
        Me.GroupBox117.Controls.Add(Me.Label297)
        Me.GroupBox117.Controls.Add(Me.NumericUpDown141)
        Me.GroupBox117.Controls.Add(Me.NumericUpDown142)
        Me.GroupBox117.Controls.Add(Me.NumericUpDown143)
        Me.GroupBox117.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox117.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60322)
        Me.GroupBox117.Size = New System.Drawing.Size(821, 44)
        Me.GroupBox117.TabIndex = 34
        Me.GroupBox117.TabStop = False
        Me.GroupBox117.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53034)
        '
        'CheckBox174
        '
        Me.CheckBox174.AutoSize = True
        Me.CheckBox174.Location = New System.Drawing.Point(667, 16)
        Me.CheckBox174.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60348)
        Me.CheckBox174.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox174.TabIndex = 70
        Me.CheckBox174.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53072)
        Me.CheckBox174.UseVisualStyleBackColor = True
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Location = New System.Drawing.Point(401, 18)
        Me.Label289.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60374)
        Me.Label289.Size = New System.Drawing.Size(17, 12)
        Me.Label289.TabIndex = 66
        Me.Label289.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53104)
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Location = New System.Drawing.Point(513, 18)
        Me.Label291.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60394)
        Me.Label291.Size = New System.Drawing.Size(17, 12)
        Me.Label291.TabIndex = 65
        Me.Label291.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53130)
        '
        'NumericUpDown138
        '
        Me.NumericUpDown138.Location = New System.Drawing.Point(484, 14)
        Me.NumericUpDown138.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown138.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown138.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60414)
        Me.NumericUpDown138.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown138.TabIndex = 64
        Me.NumericUpDown138.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Location = New System.Drawing.Point(247, 18)
        Me.Label292.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60450)
        Me.Label292.Size = New System.Drawing.Size(11, 12)
        Me.Label292.TabIndex = 62
        Me.Label292.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53190)
        '
        'Button300
        '
        Me.Button300.Location = New System.Drawing.Point(750, 13)
        Me.Button300.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60470)
        Me.Button300.Size = New System.Drawing.Size(65, 23)
        Me.Button300.TabIndex = 11
        Me.Button300.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53218)
        Me.Button300.UseVisualStyleBackColor = True
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Location = New System.Drawing.Point(113, 18)
        Me.Label293.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60492)
        Me.Label293.Size = New System.Drawing.Size(41, 12)
        Me.Label293.TabIndex = 63
        Me.Label293.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53250)
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Location = New System.Drawing.Point(7, 18)
        Me.Label294.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60512)
        Me.Label294.Size = New System.Drawing.Size(53, 12)
        Me.Label294.TabIndex = 58
        Me.Label294.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53280)
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Location = New System.Drawing.Point(267, 18)
        Me.Label295.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60532)
        Me.Label295.Size = New System.Drawing.Size(77, 12)
        Me.Label295.TabIndex = 59
        Me.Label295.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53312)
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Location = New System.Drawing.Point(456, 18)
        Me.Label296.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60552)
        Me.Label296.Size = New System.Drawing.Size(17, 12)
        Me.Label296.TabIndex = 60
        Me.Label296.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53348)
        '
        'NumericUpDown139
        '
        Me.NumericUpDown139.Location = New System.Drawing.Point(418, 14)
        Me.NumericUpDown139.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown139.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown139.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60572)
        Me.NumericUpDown139.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown139.TabIndex = 57
        Me.NumericUpDown139.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown140
        '
        Me.NumericUpDown140.Location = New System.Drawing.Point(344, 14)
        Me.NumericUpDown140.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown140.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown140.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60608)
        Me.NumericUpDown140.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown140.TabIndex = 56
        Me.NumericUpDown140.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Location = New System.Drawing.Point(192, 18)
        Me.Label297.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60644)
        Me.Label297.Size = New System.Drawing.Size(17, 12)
        Me.Label297.TabIndex = 55
        Me.Label297.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53442)
        '
        'NumericUpDown141
        '
        Me.NumericUpDown141.Location = New System.Drawing.Point(209, 14)
        Me.NumericUpDown141.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60664)
        Me.NumericUpDown141.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown141.TabIndex = 54
        Me.NumericUpDown141.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown142
        '
        Me.NumericUpDown142.Location = New System.Drawing.Point(154, 14)
        Me.NumericUpDown142.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60700)
        Me.NumericUpDown142.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown142.TabIndex = 53
        Me.NumericUpDown142.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown143
        '
        Me.NumericUpDown143.Location = New System.Drawing.Point(60, 14)
        Me.NumericUpDown143.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.NumericUpDown143.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown143.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60736)
        Me.NumericUpDown143.Size = New System.Drawing.Size(47, 21)
        Me.NumericUpDown143.TabIndex = 52
        Me.NumericUpDown143.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox56
        '
        Me.GroupBox56.Controls.Add(Me.TextBox104)
        Me.GroupBox56.Location = New System.Drawing.Point(423, 369)
        Me.GroupBox56.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60772)
        Me.GroupBox56.Size = New System.Drawing.Size(403, 119)
        Me.GroupBox56.TabIndex = 33
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52066)
        '
        'TextBox104
        '
        Me.TextBox104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox104.Location = New System.Drawing.Point(3, 17)
        Me.TextBox104.Multiline = True
        Me.TextBox104.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60796)
        Me.TextBox104.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox104.Size = New System.Drawing.Size(397, 99)
        Me.TextBox104.TabIndex = 0
        '
        'GroupBox70
        '
        Me.GroupBox70.Controls.Add(Me.Label275)
        Me.GroupBox70.Controls.Add(Me.Button297)
        Me.GroupBox70.Controls.Add(Me.Button298)
        Me.GroupBox70.Controls.Add(Me.Button302)
        Me.GroupBox70.Controls.Add(Me.Button356)
        Me.GroupBox70.Controls.Add(Me.Label494)
        Me.GroupBox70.Controls.Add(Me.NumericUpDown118)
        Me.GroupBox70.Controls.Add(Me.NumericUpDown119)
        Me.GroupBox70.Controls.Add(Me.DataGridView6)
        Me.GroupBox70.Location = New System.Drawing.Point(423, 121)
        Me.GroupBox70.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60820)
        Me.GroupBox70.Size = New System.Drawing.Size(403, 242)
        Me.GroupBox70.TabIndex = 27
        Me.GroupBox70.TabStop = False
        Me.GroupBox70.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52198)
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Location = New System.Drawing.Point(181, 215)
        Me.Label275.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60844)
        Me.Label275.Size = New System.Drawing.Size(29, 12)
        Me.Label275.TabIndex = 36
        Me.Label275.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146)
        '
        'Button297
        '
        Me.Button297.Location = New System.Drawing.Point(154, 210)
        Me.Button297.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60864)
        Me.Button297.Size = New System.Drawing.Size(27, 23)
        Me.Button297.TabIndex = 35
        Me.Button297.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52248)
        Me.Button297.UseVisualStyleBackColor = True
        '
        'Button298
        '
        Me.Button298.Location = New System.Drawing.Point(127, 210)
        Me.Button298.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60886)
        Me.Button298.Size = New System.Drawing.Size(27, 23)
        Me.Button298.TabIndex = 34
        Me.Button298.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52276)
        Me.Button298.UseVisualStyleBackColor = True
        '
        'Button302
        '
        Me.Button302.Location = New System.Drawing.Point(332, 210)
        Me.Button302.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60908)
        Me.Button302.Size = New System.Drawing.Size(61, 23)
        Me.Button302.TabIndex = 33
        Me.Button302.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(48278)
        Me.Button302.UseVisualStyleBackColor = True
        '
        'Button356
        '
        Me.Button356.Location = New System.Drawing.Point(295, 210)
        Me.Button356.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60930)
        Me.Button356.Size = New System.Drawing.Size(37, 23)
        Me.Button356.TabIndex = 32
        Me.Button356.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52198)
        Me.Button356.UseVisualStyleBackColor = True
        '
        'Label494
        '
        Me.Label494.AutoSize = True
        Me.Label494.Location = New System.Drawing.Point(247, 215)
        Me.Label494.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60952)
        Me.Label494.Size = New System.Drawing.Size(11, 12)
        Me.Label494.TabIndex = 29
        Me.Label494.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'NumericUpDown118
        '
        Me.NumericUpDown118.Location = New System.Drawing.Point(210, 211)
        Me.NumericUpDown118.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown118.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(60972)
        Me.NumericUpDown118.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown118.TabIndex = 30
        Me.NumericUpDown118.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown119
        '
        Me.NumericUpDown119.Location = New System.Drawing.Point(258, 211)
        Me.NumericUpDown119.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown119.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(61008)
        Me.NumericUpDown119.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown119.TabIndex = 31
        Me.NumericUpDown119.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DataGridView6
        '
        Me.DataGridView6.AllowUserToAddRows = False
        Me.DataGridView6.AllowUserToDeleteRows = False
        Me.DataGridView6.AllowUserToResizeColumns = False
        Me.DataGridView6.AllowUserToResizeRows = False
        Me.DataGridView6.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle198.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle198.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle198.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle198.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle198.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle198.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle198.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView6.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle198
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewCheckBoxColumn27})
        Me.DataGridView6.EnableHeadersVisualStyles = False
        Me.DataGridView6.Location = New System.Drawing.Point(3, 17)
        Me.DataGridView6.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(61044)
        Me.DataGridView6.RowHeadersVisible = False
        DataGridViewCellStyle199.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle199.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle199.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView6.RowsDefaultCellStyle = DataGridViewCellStyle199
        Me.DataGridView6.RowTemplate.Height = 18
        Me.DataGridView6.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView6.Size = New System.Drawing.Size(397, 187)
        Me.DataGridView6.TabIndex = 12
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn51.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46820)
        Me.DataGridViewTextBoxColumn51.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(61074)
        Me.DataGridViewTextBoxColumn51.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn51.Width = 35
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn52.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52354)
        Me.DataGridViewTextBoxColumn52.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(61132)
        Me.DataGridViewTextBoxColumn52.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn27
        '
        Me.DataGridViewCheckBoxColumn27.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewCheckBoxColumn27.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn27.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146)
        Me.DataGridViewCheckBoxColumn27.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(61190)
        Me.DataGridViewCheckBoxColumn27.Width = 35
        '
        'GroupBox72
        '
        Me.GroupBox72.Controls.Add(Me.TabControl9)
        Me.GroupBox72.Location = New System.Drawing.Point(5, 55)
        Me.GroupBox72.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(61250)
        Me.GroupBox72.Size = New System.Drawing.Size(412, 404)
        Me.GroupBox72.TabIndex = 25
        Me.GroupBox72.TabStop = False
        Me.GroupBox72.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52972)
        '
        'TabControl9
        '
        Me.TabControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl9.Location = New System.Drawing.Point(3, 17)
        Me.TabControl9.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(61274)
        Me.TabControl9.SelectedIndex = 0
        Me.TabControl9.Size = New System.Drawing.Size(406, 384)
        Me.TabControl9.TabIndex = 0
        '
        'Button408
        '
        Me.Button408.Location = New System.Drawing.Point(81, 462)
        Me.Button408.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(61300)
        Me.Button408.Size = New System.Drawing.Size(86, 23)
        Me.Button408.TabIndex = 36
        Me.Button408.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55028)
        Me.Button408.UseVisualStyleBackColor = True
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.Button231)
        Me.TabPage24.Controls.Add(Me.ComboBox62)
        Me.TabPage24.Controls.Add(Me.Button232)
        Me.TabPage24.Controls.Add(Me.Button233)
        Me.TabPage24.Controls.Add(Me.Button234)
        Me.TabPage24.Controls.Add(Me.Button301)
        Me.TabPage24.Controls.Add(Me.GroupBox75)
        Me.TabPage24.Controls.Add(Me.GroupBox118)
        Me.TabPage24.Controls.Add(Me.GroupBox73)
        Me.TabPage24.Controls.Add(Me.GroupBox74)
        Me.TabPage24.Controls.Add(Me.GroupBox76)
        Me.TabPage24.Controls.Add(Me.Button409)
        Me.TabPage24.Location = New System.Drawing.Point(4, 49)
        Me.TabPage24.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(61322)
        Me.TabPage24.Size = New System.Drawing.Size(830, 492)
        Me.TabPage24.TabIndex = 10
        Me.TabPage24.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(5452)
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'Button231
        '
        Me.Button231.Location = New System.Drawing.Point(167, 462)
        Me.Button231.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(61344)
        Me.Button231.Size = New System.Drawing.Size(22, 23)
        Me.Button231.TabIndex = 43
        Me.Button231.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51890)
        Me.Button231.UseVisualStyleBackColor = True
        '
        'ComboBox62
        '
        Me.ComboBox62.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox62.FormattingEnabled = True
        Me.ComboBox62.Items.AddRange(New Object() {vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51896), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51908), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51920)})
        Me.ComboBox62.Location = New System.Drawing.Point(247, 463)
        Me.ComboBox62.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(61366)
        Me.ComboBox62.Size = New System.Drawing.Size(78, 20)
        Me.ComboBox62.TabIndex = 42
        '
        'Button232
        '
        Me.Button232.Location = New System.Drawing.Point(325, 462)
        Me.Button232.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(61390)
        Me.Button232.Size = New System.Drawing.Size(86, 23)
        Me.Button232.TabIndex = 41
        Me.Button232.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51980)
        Me.Button232.UseVisualStyleBackColor = True
        '
        'Button233
        '
        Me.Button233.Location = New System.Drawing.Point(43, 462)
        Me.Button233.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(61412)
        Me.Button233.Size = New System.Drawing.Size(38, 23)
        Me.Button233.TabIndex = 40
        Me.Button233.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(15160)
        Me.Button233.UseVisualStyleBackColor = True
        '
        'Button234
        '
        Me.Button234.Location = New System.Drawing.Point(5, 462)
        Me.Button234.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(61434)
        Me.Button234.Size = New System.Drawing.Size(38, 23)
        Me.Button234.TabIndex = 39
        Me.Button234.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(15132)
        Me.Button234.UseVisualStyleBackColor = True
        '
        'Button301
        '
        Me.Button301.Location = New System.Drawing.Point(189, 462)
        Me.Button301.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(61456)
        Me.Button301.Size = New System.Drawing.Size(58, 23)
        Me.Button301.TabIndex = 38
        Me.Button301.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52124)
        Me.Button301.UseVisualStyleBackColor = True
        '
        'GroupBox75
        '
        Me.GroupBox75.Controls.Add(Me.Label300)
        Me.GroupBox75.Controls.Add(Me.NumericUpDown146)
    End Sub

End Class
