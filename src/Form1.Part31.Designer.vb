Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart31()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button272.Size = New System.Drawing.Size(61, 23)
        Me.Button272.TabIndex = 25
        Me.Button272.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(48278)
        Me.Button272.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column10, Me.Column11, Me.DataGridViewCheckBoxColumn22})
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(3, 17)
        Me.DataGridView1.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52304)
        Me.DataGridView1.RowHeadersVisible = False
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridView1.RowTemplate.Height = 18
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(397, 187)
        Me.DataGridView1.TabIndex = 12
        '
        'Column10
        '
        Me.Column10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Column10.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46820)
        Me.Column10.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52334)
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column10.Width = 35
        '
        'Column11
        '
        Me.Column11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column11.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52354)
        Me.Column11.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52362)
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn22
        '
        Me.DataGridViewCheckBoxColumn22.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewCheckBoxColumn22.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn22.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146)
        Me.DataGridViewCheckBoxColumn22.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52382)
        Me.DataGridViewCheckBoxColumn22.Width = 35
        '
        'Button271
        '
        Me.Button271.Location = New System.Drawing.Point(295, 210)
        Me.Button271.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52442)
        Me.Button271.Size = New System.Drawing.Size(37, 23)
        Me.Button271.TabIndex = 24
        Me.Button271.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52198)
        Me.Button271.UseVisualStyleBackColor = True
        '
        'Label467
        '
        Me.Label467.AutoSize = True
        Me.Label467.Location = New System.Drawing.Point(247, 215)
        Me.Label467.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52464)
        Me.Label467.Size = New System.Drawing.Size(11, 12)
        Me.Label467.TabIndex = 13
        Me.Label467.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'NumericUpDown250
        '
        Me.NumericUpDown250.Location = New System.Drawing.Point(210, 211)
        Me.NumericUpDown250.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown250.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52484)
        Me.NumericUpDown250.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown250.TabIndex = 14
        Me.NumericUpDown250.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown249
        '
        Me.NumericUpDown249.Location = New System.Drawing.Point(258, 211)
        Me.NumericUpDown249.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown249.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52520)
        Me.NumericUpDown249.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown249.TabIndex = 15
        Me.NumericUpDown249.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox58
        '
        Me.GroupBox58.Controls.Add(Me.Label412)
        Me.GroupBox58.Controls.Add(Me.NumericUpDown236)
        Me.GroupBox58.Controls.Add(Me.NumericUpDown237)
        Me.GroupBox58.Controls.Add(Me.Label426)
        Me.GroupBox58.Controls.Add(Me.Label427)
        Me.GroupBox58.Controls.Add(Me.Button277)
        Me.GroupBox58.Controls.Add(Me.CheckBox141)
        Me.GroupBox58.Controls.Add(Me.Label247)
        Me.GroupBox58.Controls.Add(Me.NumericUpDown128)
        Me.GroupBox58.Controls.Add(Me.NumericUpDown129)
        Me.GroupBox58.Controls.Add(Me.Label246)
        Me.GroupBox58.Controls.Add(Me.Label244)
        Me.GroupBox58.Location = New System.Drawing.Point(423, 55)
        Me.GroupBox58.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52556)
        Me.GroupBox58.Size = New System.Drawing.Size(403, 53)
        Me.GroupBox58.TabIndex = 10
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52580)
        '
        'Label412
        '
        Me.Label412.AutoSize = True
        Me.Label412.Location = New System.Drawing.Point(243, 25)
        Me.Label412.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52592)
        Me.Label412.Size = New System.Drawing.Size(17, 12)
        Me.Label412.TabIndex = 27
        Me.Label412.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52612)
        '
        'NumericUpDown236
        '
        Me.NumericUpDown236.Location = New System.Drawing.Point(214, 21)
        Me.NumericUpDown236.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown236.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown236.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52618)
        Me.NumericUpDown236.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown236.TabIndex = 26
        Me.NumericUpDown236.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown237
        '
        Me.NumericUpDown237.Location = New System.Drawing.Point(174, 21)
        Me.NumericUpDown237.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown237.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown237.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52654)
        Me.NumericUpDown237.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown237.TabIndex = 25
        Me.NumericUpDown237.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label426
        '
        Me.Label426.AutoSize = True
        Me.Label426.Location = New System.Drawing.Point(203, 25)
        Me.Label426.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52690)
        Me.Label426.Size = New System.Drawing.Size(11, 12)
        Me.Label426.TabIndex = 24
        Me.Label426.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'Label427
        '
        Me.Label427.AutoSize = True
        Me.Label427.Location = New System.Drawing.Point(145, 25)
        Me.Label427.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52710)
        Me.Label427.Size = New System.Drawing.Size(29, 12)
        Me.Label427.TabIndex = 23
        Me.Label427.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52730)
        '
        'Button277
        '
        Me.Button277.Location = New System.Drawing.Point(332, 20)
        Me.Button277.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52738)
        Me.Button277.Size = New System.Drawing.Size(65, 23)
        Me.Button277.TabIndex = 20
        Me.Button277.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52760)
        Me.Button277.UseVisualStyleBackColor = True
        '
        'CheckBox141
        '
        Me.CheckBox141.AutoSize = True
        Me.CheckBox141.Location = New System.Drawing.Point(260, 23)
        Me.CheckBox141.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52772)
        Me.CheckBox141.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox141.TabIndex = 22
        Me.CheckBox141.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49350)
        Me.CheckBox141.UseVisualStyleBackColor = True
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(104, 25)
        Me.Label247.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52798)
        Me.Label247.Size = New System.Drawing.Size(41, 12)
        Me.Label247.TabIndex = 16
        Me.Label247.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52818)
        '
        'NumericUpDown128
        '
        Me.NumericUpDown128.Location = New System.Drawing.Point(75, 21)
        Me.NumericUpDown128.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown128.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown128.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52828)
        Me.NumericUpDown128.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown128.TabIndex = 15
        Me.NumericUpDown128.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown129
        '
        Me.NumericUpDown129.Location = New System.Drawing.Point(35, 21)
        Me.NumericUpDown129.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown129.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown129.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52864)
        Me.NumericUpDown129.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown129.TabIndex = 14
        Me.NumericUpDown129.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Location = New System.Drawing.Point(64, 25)
        Me.Label246.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52900)
        Me.Label246.Size = New System.Drawing.Size(11, 12)
        Me.Label246.TabIndex = 13
        Me.Label246.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Location = New System.Drawing.Point(6, 25)
        Me.Label244.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52920)
        Me.Label244.Size = New System.Drawing.Size(29, 12)
        Me.Label244.TabIndex = 12
        Me.Label244.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52940)
        '
        'GroupBox57
        '
        Me.GroupBox57.Controls.Add(Me.TabControl3)
        Me.GroupBox57.Location = New System.Drawing.Point(5, 55)
        Me.GroupBox57.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52948)
        Me.GroupBox57.Size = New System.Drawing.Size(412, 404)
        Me.GroupBox57.TabIndex = 9
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52972)
        '
        'TabControl3
        '
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Location = New System.Drawing.Point(3, 17)
        Me.TabControl3.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52984)
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(406, 384)
        Me.TabControl3.TabIndex = 0
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.CheckBox168)
        Me.GroupBox25.Controls.Add(Me.Label236)
        Me.GroupBox25.Controls.Add(Me.Label238)
        Me.GroupBox25.Controls.Add(Me.NumericUpDown90)
        Me.GroupBox25.Controls.Add(Me.Label239)
        Me.GroupBox25.Controls.Add(Me.Button203)
        Me.GroupBox25.Controls.Add(Me.Label240)
        Me.GroupBox25.Controls.Add(Me.Label241)
        Me.GroupBox25.Controls.Add(Me.Label242)
        Me.GroupBox25.Controls.Add(Me.Label245)
        Me.GroupBox25.Controls.Add(Me.NumericUpDown91)
        Me.GroupBox25.Controls.Add(Me.NumericUpDown92)
        Me.GroupBox25.Controls.Add(Me.Label394)
        Me.GroupBox25.Controls.Add(Me.NumericUpDown93)
        Me.GroupBox25.Controls.Add(Me.NumericUpDown122)
        Me.GroupBox25.Controls.Add(Me.NumericUpDown125)
        Me.GroupBox25.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox25.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53010)
        Me.GroupBox25.Size = New System.Drawing.Size(821, 44)
        Me.GroupBox25.TabIndex = 8
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53034)
        '
        'CheckBox168
        '
        Me.CheckBox168.AutoSize = True
        Me.CheckBox168.Location = New System.Drawing.Point(667, 16)
        Me.CheckBox168.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53046)
        Me.CheckBox168.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox168.TabIndex = 70
        Me.CheckBox168.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53072)
        Me.CheckBox168.UseVisualStyleBackColor = True
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Location = New System.Drawing.Point(401, 18)
        Me.Label236.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53084)
        Me.Label236.Size = New System.Drawing.Size(17, 12)
        Me.Label236.TabIndex = 66
        Me.Label236.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53104)
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Location = New System.Drawing.Point(513, 18)
        Me.Label238.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53110)
        Me.Label238.Size = New System.Drawing.Size(17, 12)
        Me.Label238.TabIndex = 65
        Me.Label238.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53130)
        '
        'NumericUpDown90
        '
        Me.NumericUpDown90.Location = New System.Drawing.Point(484, 14)
        Me.NumericUpDown90.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown90.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown90.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53136)
        Me.NumericUpDown90.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown90.TabIndex = 64
        Me.NumericUpDown90.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Location = New System.Drawing.Point(247, 18)
        Me.Label239.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53170)
        Me.Label239.Size = New System.Drawing.Size(11, 12)
        Me.Label239.TabIndex = 62
        Me.Label239.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53190)
        '
        'Button203
        '
        Me.Button203.Location = New System.Drawing.Point(750, 13)
        Me.Button203.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53196)
        Me.Button203.Size = New System.Drawing.Size(65, 23)
        Me.Button203.TabIndex = 11
        Me.Button203.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53218)
        Me.Button203.UseVisualStyleBackColor = True
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Location = New System.Drawing.Point(113, 18)
        Me.Label240.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53230)
        Me.Label240.Size = New System.Drawing.Size(41, 12)
        Me.Label240.TabIndex = 63
        Me.Label240.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53250)
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(7, 18)
        Me.Label241.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53260)
        Me.Label241.Size = New System.Drawing.Size(53, 12)
        Me.Label241.TabIndex = 58
        Me.Label241.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53280)
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Location = New System.Drawing.Point(267, 18)
        Me.Label242.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53292)
        Me.Label242.Size = New System.Drawing.Size(77, 12)
        Me.Label242.TabIndex = 59
        Me.Label242.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53312)
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Location = New System.Drawing.Point(456, 18)
        Me.Label245.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53328)
        Me.Label245.Size = New System.Drawing.Size(17, 12)
        Me.Label245.TabIndex = 60
        Me.Label245.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53348)
        '
        'NumericUpDown91
        '
        Me.NumericUpDown91.Location = New System.Drawing.Point(418, 14)
        Me.NumericUpDown91.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown91.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown91.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53354)
        Me.NumericUpDown91.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown91.TabIndex = 57
        Me.NumericUpDown91.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown92
        '
        Me.NumericUpDown92.Location = New System.Drawing.Point(344, 14)
        Me.NumericUpDown92.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown92.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown92.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53388)
        Me.NumericUpDown92.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown92.TabIndex = 56
        Me.NumericUpDown92.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label394
        '
        Me.Label394.AutoSize = True
        Me.Label394.Location = New System.Drawing.Point(192, 18)
        Me.Label394.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53422)
        Me.Label394.Size = New System.Drawing.Size(17, 12)
        Me.Label394.TabIndex = 55
        Me.Label394.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53442)
        '
        'NumericUpDown93
        '
        Me.NumericUpDown93.Location = New System.Drawing.Point(209, 14)
        Me.NumericUpDown93.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53450)
        Me.NumericUpDown93.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown93.TabIndex = 54
        Me.NumericUpDown93.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown122
        '
        Me.NumericUpDown122.Location = New System.Drawing.Point(154, 14)
        Me.NumericUpDown122.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53484)
        Me.NumericUpDown122.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown122.TabIndex = 53
        Me.NumericUpDown122.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown125
        '
        Me.NumericUpDown125.Location = New System.Drawing.Point(60, 14)
        Me.NumericUpDown125.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.NumericUpDown125.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown125.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53520)
        Me.NumericUpDown125.Size = New System.Drawing.Size(47, 21)
        Me.NumericUpDown125.TabIndex = 52
        Me.NumericUpDown125.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage28
        '
        Me.TabPage28.Controls.Add(Me.Button204)
        Me.TabPage28.Controls.Add(Me.ComboBox57)
        Me.TabPage28.Controls.Add(Me.Button205)
        Me.TabPage28.Controls.Add(Me.Button211)
        Me.TabPage28.Controls.Add(Me.Button212)
        Me.TabPage28.Controls.Add(Me.Button213)
        Me.TabPage28.Controls.Add(Me.GroupBox27)
        Me.TabPage28.Controls.Add(Me.GroupBox112)
        Me.TabPage28.Controls.Add(Me.GroupBox11)
        Me.TabPage28.Controls.Add(Me.GroupBox26)
        Me.TabPage28.Controls.Add(Me.GroupBox28)
        Me.TabPage28.Controls.Add(Me.Button404)
        Me.TabPage28.Location = New System.Drawing.Point(4, 49)
        Me.TabPage28.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53556)
        Me.TabPage28.Size = New System.Drawing.Size(830, 492)
        Me.TabPage28.TabIndex = 14
        Me.TabPage28.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3292)
        Me.TabPage28.UseVisualStyleBackColor = True
        '
        'Button204
        '
        Me.Button204.Location = New System.Drawing.Point(167, 462)
        Me.Button204.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53578)
        Me.Button204.Size = New System.Drawing.Size(22, 23)
        Me.Button204.TabIndex = 42
        Me.Button204.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51890)
        Me.Button204.UseVisualStyleBackColor = True
        '
        'ComboBox57
        '
        Me.ComboBox57.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox57.FormattingEnabled = True
        Me.ComboBox57.Items.AddRange(New Object() {vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51896), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51908), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51920)})
        Me.ComboBox57.Location = New System.Drawing.Point(247, 463)
        Me.ComboBox57.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53600)
        Me.ComboBox57.Size = New System.Drawing.Size(78, 20)
        Me.ComboBox57.TabIndex = 41
        '
        'Button205
        '
        Me.Button205.Location = New System.Drawing.Point(325, 462)
        Me.Button205.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53624)
        Me.Button205.Size = New System.Drawing.Size(86, 23)
        Me.Button205.TabIndex = 40
        Me.Button205.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51980)
        Me.Button205.UseVisualStyleBackColor = True
        '
        'Button211
        '
        Me.Button211.Location = New System.Drawing.Point(43, 462)
        Me.Button211.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53646)
        Me.Button211.Size = New System.Drawing.Size(38, 23)
        Me.Button211.TabIndex = 39
        Me.Button211.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(15160)
        Me.Button211.UseVisualStyleBackColor = True
        '
        'Button212
        '
        Me.Button212.Location = New System.Drawing.Point(5, 462)
        Me.Button212.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53668)
        Me.Button212.Size = New System.Drawing.Size(38, 23)
        Me.Button212.TabIndex = 38
        Me.Button212.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(15132)
        Me.Button212.UseVisualStyleBackColor = True
        '
        'Button213
        '
        Me.Button213.Location = New System.Drawing.Point(189, 462)
        Me.Button213.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53690)
        Me.Button213.Size = New System.Drawing.Size(58, 23)
        Me.Button213.TabIndex = 37
        Me.Button213.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52124)
        Me.Button213.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Label195)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown84)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown85)
        Me.GroupBox27.Controls.Add(Me.Label197)
        Me.GroupBox27.Controls.Add(Me.Label207)
        Me.GroupBox27.Controls.Add(Me.Button279)
        Me.GroupBox27.Controls.Add(Me.CheckBox153)
        Me.GroupBox27.Controls.Add(Me.Label428)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown247)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown248)
        Me.GroupBox27.Controls.Add(Me.Label429)
        Me.GroupBox27.Controls.Add(Me.Label430)
        Me.GroupBox27.Location = New System.Drawing.Point(423, 55)
        Me.GroupBox27.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53712)
        Me.GroupBox27.Size = New System.Drawing.Size(403, 53)
        Me.GroupBox27.TabIndex = 35
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52580)
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(243, 25)
        Me.Label195.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53736)
        Me.Label195.Size = New System.Drawing.Size(17, 12)
        Me.Label195.TabIndex = 27
        Me.Label195.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52612)
        '
        'NumericUpDown84
        '
        Me.NumericUpDown84.Location = New System.Drawing.Point(214, 21)
        Me.NumericUpDown84.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown84.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown84.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53756)
        Me.NumericUpDown84.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown84.TabIndex = 26
        Me.NumericUpDown84.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown85
        '
        Me.NumericUpDown85.Location = New System.Drawing.Point(174, 21)
        Me.NumericUpDown85.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown85.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown85.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53790)
        Me.NumericUpDown85.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown85.TabIndex = 25
        Me.NumericUpDown85.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(203, 25)
        Me.Label197.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53824)
        Me.Label197.Size = New System.Drawing.Size(11, 12)
        Me.Label197.TabIndex = 24
        Me.Label197.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Location = New System.Drawing.Point(145, 25)
        Me.Label207.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53844)
        Me.Label207.Size = New System.Drawing.Size(29, 12)
        Me.Label207.TabIndex = 23
        Me.Label207.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52730)
        '
        'Button279
        '
        Me.Button279.Location = New System.Drawing.Point(332, 20)
        Me.Button279.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53864)
        Me.Button279.Size = New System.Drawing.Size(65, 23)
        Me.Button279.TabIndex = 20
        Me.Button279.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52760)
        Me.Button279.UseVisualStyleBackColor = True
        '
        'CheckBox153
        '
        Me.CheckBox153.AutoSize = True
        Me.CheckBox153.Location = New System.Drawing.Point(260, 23)
        Me.CheckBox153.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53886)
        Me.CheckBox153.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox153.TabIndex = 22
        Me.CheckBox153.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49350)
        Me.CheckBox153.UseVisualStyleBackColor = True
        '
        'Label428
        '
        Me.Label428.AutoSize = True
        Me.Label428.Location = New System.Drawing.Point(104, 25)
        Me.Label428.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53912)
        Me.Label428.Size = New System.Drawing.Size(41, 12)
        Me.Label428.TabIndex = 16
        Me.Label428.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52818)
        '
        'NumericUpDown247
        '
        Me.NumericUpDown247.Location = New System.Drawing.Point(75, 21)
        Me.NumericUpDown247.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown247.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown247.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53932)
        Me.NumericUpDown247.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown247.TabIndex = 15
        Me.NumericUpDown247.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown248
        '
        Me.NumericUpDown248.Location = New System.Drawing.Point(35, 21)
        Me.NumericUpDown248.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown248.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown248.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53968)
        Me.NumericUpDown248.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown248.TabIndex = 14
        Me.NumericUpDown248.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label429
        '
        Me.Label429.AutoSize = True
        Me.Label429.Location = New System.Drawing.Point(64, 25)
        Me.Label429.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54004)
        Me.Label429.Size = New System.Drawing.Size(11, 12)
        Me.Label429.TabIndex = 13
        Me.Label429.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'Label430
        '
        Me.Label430.AutoSize = True
        Me.Label430.Location = New System.Drawing.Point(6, 25)
        Me.Label430.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54024)
        Me.Label430.Size = New System.Drawing.Size(29, 12)
        Me.Label430.TabIndex = 12
        Me.Label430.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52940)
        '
        'GroupBox112
        '
        Me.GroupBox112.Controls.Add(Me.CheckBox169)
        Me.GroupBox112.Controls.Add(Me.Label248)
        Me.GroupBox112.Controls.Add(Me.Label249)
        Me.GroupBox112.Controls.Add(Me.NumericUpDown94)
        Me.GroupBox112.Controls.Add(Me.Label250)
        Me.GroupBox112.Controls.Add(Me.Button280)
        Me.GroupBox112.Controls.Add(Me.Label251)
        Me.GroupBox112.Controls.Add(Me.Label252)
        Me.GroupBox112.Controls.Add(Me.Label253)
        Me.GroupBox112.Controls.Add(Me.Label254)
        Me.GroupBox112.Controls.Add(Me.NumericUpDown95)
        Me.GroupBox112.Controls.Add(Me.NumericUpDown96)
        Me.GroupBox112.Controls.Add(Me.Label395)
        Me.GroupBox112.Controls.Add(Me.NumericUpDown97)
        Me.GroupBox112.Controls.Add(Me.NumericUpDown98)
        Me.GroupBox112.Controls.Add(Me.NumericUpDown99)
        Me.GroupBox112.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox112.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54044)
        Me.GroupBox112.Size = New System.Drawing.Size(821, 44)
        Me.GroupBox112.TabIndex = 34
        Me.GroupBox112.TabStop = False
        Me.GroupBox112.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53034)
        '
        'CheckBox169
        '
        Me.CheckBox169.AutoSize = True
        Me.CheckBox169.Location = New System.Drawing.Point(667, 16)
        Me.CheckBox169.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54070)
        Me.CheckBox169.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox169.TabIndex = 70
        Me.CheckBox169.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53072)
        Me.CheckBox169.UseVisualStyleBackColor = True
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(401, 18)
        Me.Label248.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54096)
        Me.Label248.Size = New System.Drawing.Size(17, 12)
        Me.Label248.TabIndex = 66
        Me.Label248.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53104)
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(513, 18)
        Me.Label249.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54116)
        Me.Label249.Size = New System.Drawing.Size(17, 12)
        Me.Label249.TabIndex = 65
        Me.Label249.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53130)
        '
        'NumericUpDown94
        '
        Me.NumericUpDown94.Location = New System.Drawing.Point(484, 14)
        Me.NumericUpDown94.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
    End Sub

End Class
