Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart28()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Label89
        '
        Me.Label89.Size = New System.Drawing.Size(11, 12)
        Me.Label89.TabIndex = 67
        Me.Label89.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642))
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Font = New System.Drawing.Font((Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974)), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown6.Location = New System.Drawing.Point(114, 130)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown6.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45076))
        Me.NumericUpDown6.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown6.TabIndex = 66
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Font = New System.Drawing.Font((Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974)), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown7.Location = New System.Drawing.Point(60, 130)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown7.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45108))
        Me.NumericUpDown7.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown7.TabIndex = 65
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(7, 134)
        Me.Label94.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45140))
        Me.Label94.Size = New System.Drawing.Size(53, 12)
        Me.Label94.TabIndex = 64
        Me.Label94.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(16538))
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font((Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974)), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label109.Location = New System.Drawing.Point(103, 111)
        Me.Label109.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45158))
        Me.Label109.Size = New System.Drawing.Size(11, 12)
        Me.Label109.TabIndex = 63
        Me.Label109.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642))
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.Font = New System.Drawing.Font((Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974)), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown32.Location = New System.Drawing.Point(114, 107)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown32.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45178))
        Me.NumericUpDown32.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown32.TabIndex = 62
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.Font = New System.Drawing.Font((Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974)), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown33.Location = New System.Drawing.Point(60, 107)
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown33.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45212))
        Me.NumericUpDown33.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown33.TabIndex = 61
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(7, 111)
        Me.Label110.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45246))
        Me.Label110.Size = New System.Drawing.Size(53, 12)
        Me.Label110.TabIndex = 60
        Me.Label110.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1032))
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox58.Location = New System.Drawing.Point(175, 17)
        Me.TextBox58.Multiline = True
        Me.TextBox58.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45266))
        Me.TextBox58.Size = New System.Drawing.Size(117, 21)
        Me.TextBox58.TabIndex = 38
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(164, 21)
        Me.Label32.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45288))
        Me.Label32.Size = New System.Drawing.Size(11, 12)
        Me.Label32.TabIndex = 37
        Me.Label32.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642))
        '
        'dgv多组分解式
        '
        Me.dgv多组分解式.AllowUserToAddRows = False
        Me.dgv多组分解式.AllowUserToDeleteRows = False
        Me.dgv多组分解式.AllowUserToResizeColumns = False
        Me.dgv多组分解式.AllowUserToResizeRows = False
        Me.dgv多组分解式.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv多组分解式.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font((Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974)), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组分解式.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgv多组分解式.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组分解式.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewCheckBoxColumn1})
        Me.dgv多组分解式.EnableHeadersVisualStyles = False
        Me.dgv多组分解式.Location = New System.Drawing.Point(7, 43)
        Me.dgv多组分解式.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45306))
        Me.dgv多组分解式.RowHeadersVisible = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组分解式.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.dgv多组分解式.RowTemplate.Height = 18
        Me.dgv多组分解式.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组分解式.Size = New System.Drawing.Size(285, 62)
        Me.dgv多组分解式.TabIndex = 36
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.FillWeight = 213.0571!
        Me.DataGridViewTextBoxColumn1.HeaderText = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45326))
        Me.DataGridViewTextBoxColumn1.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45336))
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn1.FillWeight = 11.57919!
        Me.DataGridViewCheckBoxColumn1.HeaderText = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146))
        Me.DataGridViewCheckBoxColumn1.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45392))
        Me.DataGridViewCheckBoxColumn1.Width = 35
        '
        'TextBox55
        '
        Me.TextBox55.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox55.Location = New System.Drawing.Point(47, 17)
        Me.TextBox55.Multiline = True
        Me.TextBox55.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45450))
        Me.TextBox55.Size = New System.Drawing.Size(117, 21)
        Me.TextBox55.TabIndex = 28
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(6, 21)
        Me.Label83.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45472))
        Me.Label83.Size = New System.Drawing.Size(41, 12)
        Me.Label83.TabIndex = 27
        Me.Label83.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45326))
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font((Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974)), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button14.Location = New System.Drawing.Point(298, 85)
        Me.Button14.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45490))
        Me.Button14.Size = New System.Drawing.Size(50, 20)
        Me.Button14.TabIndex = 12
        Me.Button14.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11486))
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(298, 65)
        Me.Button15.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45510))
        Me.Button15.Size = New System.Drawing.Size(50, 20)
        Me.Button15.TabIndex = 3
        Me.Button15.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11516))
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(298, 45)
        Me.Button16.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45530))
        Me.Button16.Size = New System.Drawing.Size(50, 20)
        Me.Button16.TabIndex = 2
        Me.Button16.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11546))
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(298, 25)
        Me.Button17.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45550))
        Me.Button17.Size = New System.Drawing.Size(50, 20)
        Me.Button17.TabIndex = 1
        Me.Button17.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11576))
        Me.Button17.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.NumericUpDown372)
        Me.TabPage3.Controls.Add(Me.Label674)
        Me.TabPage3.Controls.Add(Me.NumericUpDown371)
        Me.TabPage3.Controls.Add(Me.Button585)
        Me.TabPage3.Controls.Add(Me.Button588)
        Me.TabPage3.Controls.Add(Me.CheckBox235)
        Me.TabPage3.Controls.Add(Me.Button574)
        Me.TabPage3.Controls.Add(Me.CheckBox226)
        Me.TabPage3.Controls.Add(Me.Button562)
        Me.TabPage3.Controls.Add(Me.Label558)
        Me.TabPage3.Controls.Add(Me.Label559)
        Me.TabPage3.Controls.Add(Me.NumericUpDown310)
        Me.TabPage3.Controls.Add(Me.NumericUpDown311)
        Me.TabPage3.Controls.Add(Me.Button466)
        Me.TabPage3.Controls.Add(Me.Panel43)
        Me.TabPage3.Controls.Add(Me.Button463)
        Me.TabPage3.Controls.Add(Me.Label545)
        Me.TabPage3.Controls.Add(Me.CheckBox149)
        Me.TabPage3.Controls.Add(Me.Button457)
        Me.TabPage3.Controls.Add(Me.Button441)
        Me.TabPage3.Controls.Add(Me.TextBox123)
        Me.TabPage3.Controls.Add(Me.Label221)
        Me.TabPage3.Controls.Add(Me.GroupBox48)
        Me.TabPage3.Controls.Add(Me.GroupBox45)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.NumericUpDown58)
        Me.TabPage3.Controls.Add(Me.NumericUpDown59)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.TextBox41)
        Me.TabPage3.Controls.Add(Me.Label33)
        Me.TabPage3.Controls.Add(Me.Button83)
        Me.TabPage3.Controls.Add(Me.Button82)
        Me.TabPage3.Controls.Add(Me.Button78)
        Me.TabPage3.Controls.Add(Me.Button79)
        Me.TabPage3.Controls.Add(Me.Button80)
        Me.TabPage3.Controls.Add(Me.Button81)
        Me.TabPage3.Controls.Add(Me.Button77)
        Me.TabPage3.Controls.Add(Me.Button76)
        Me.TabPage3.Controls.Add(Me.Button75)
        Me.TabPage3.Controls.Add(Me.Button56)
        Me.TabPage3.Location = New System.Drawing.Point(4, 49)
        Me.TabPage3.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45570))
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(844, 551)
        Me.TabPage3.TabIndex = 9
        Me.TabPage3.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45590))
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'NumericUpDown372
        '
        Me.NumericUpDown372.Location = New System.Drawing.Point(237, 8)
        Me.NumericUpDown372.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown372.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown372.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45602))
        Me.NumericUpDown372.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown372.TabIndex = 95
        Me.NumericUpDown372.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label674
        '
        Me.Label674.AutoSize = True
        Me.Label674.Location = New System.Drawing.Point(226, 12)
        Me.Label674.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45638))
        Me.Label674.Size = New System.Drawing.Size(11, 12)
        Me.Label674.TabIndex = 94
        Me.Label674.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642))
        '
        'NumericUpDown371
        '
        Me.NumericUpDown371.Location = New System.Drawing.Point(172, 8)
        Me.NumericUpDown371.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown371.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown371.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45658))
        Me.NumericUpDown371.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown371.TabIndex = 93
        Me.NumericUpDown371.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button585
        '
        Me.Button585.Location = New System.Drawing.Point(706, 505)
        Me.Button585.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45694))
        Me.Button585.Size = New System.Drawing.Size(86, 23)
        Me.Button585.TabIndex = 92
        Me.Button585.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45716))
        Me.Button585.UseVisualStyleBackColor = True
        '
        'Button588
        '
        Me.Button588.Location = New System.Drawing.Point(291, 7)
        Me.Button588.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45732))
        Me.Button588.Size = New System.Drawing.Size(47, 23)
        Me.Button588.TabIndex = 91
        Me.Button588.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45754))
        Me.Button588.UseVisualStyleBackColor = True
        '
        'CheckBox235
        '
        Me.CheckBox235.AutoSize = True
        Me.CheckBox235.Location = New System.Drawing.Point(561, 308)
        Me.CheckBox235.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45762))
        Me.CheckBox235.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox235.TabIndex = 87
        Me.CheckBox235.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45788))
        Me.CheckBox235.UseVisualStyleBackColor = True
        '
        'Button574
        '
        Me.Button574.Location = New System.Drawing.Point(557, 283)
        Me.Button574.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45802))
        Me.Button574.Size = New System.Drawing.Size(86, 23)
        Me.Button574.TabIndex = 86
        Me.Button574.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45824))
        Me.Button574.UseVisualStyleBackColor = True
        '
        'CheckBox226
        '
        Me.CheckBox226.AutoSize = True
        Me.CheckBox226.Location = New System.Drawing.Point(557, 404)
        Me.CheckBox226.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45840))
        Me.CheckBox226.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox226.TabIndex = 85
        Me.CheckBox226.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45866))
        Me.CheckBox226.UseVisualStyleBackColor = True
        '
        'Button562
        '
        Me.Button562.Location = New System.Drawing.Point(557, 122)
        Me.Button562.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45880))
        Me.Button562.Size = New System.Drawing.Size(86, 23)
        Me.Button562.TabIndex = 84
        Me.Button562.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45902))
        Me.Button562.UseVisualStyleBackColor = True
        '
        'Label558
        '
        Me.Label558.AutoSize = True
        Me.Label558.Location = New System.Drawing.Point(561, 367)
        Me.Label558.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45914))
        Me.Label558.Size = New System.Drawing.Size(77, 12)
        Me.Label558.TabIndex = 80
        Me.Label558.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45934))
        '
        'Label559
        '
        Me.Label559.AutoSize = True
        Me.Label559.Location = New System.Drawing.Point(594, 384)
        Me.Label559.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45950))
        Me.Label559.Size = New System.Drawing.Size(11, 12)
        Me.Label559.TabIndex = 83
        Me.Label559.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642))
        '
        'NumericUpDown310
        '
        Me.NumericUpDown310.Location = New System.Drawing.Point(554, 380)
        Me.NumericUpDown310.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown310.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45970))
        Me.NumericUpDown310.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown310.TabIndex = 81
        '
        'NumericUpDown311
        '
        Me.NumericUpDown311.Location = New System.Drawing.Point(605, 380)
        Me.NumericUpDown311.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown311.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46006))
        Me.NumericUpDown311.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown311.TabIndex = 82
        '
        'Button466
        '
        Me.Button466.Location = New System.Drawing.Point(557, 337)
        Me.Button466.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46042))
        Me.Button466.Size = New System.Drawing.Size(86, 27)
        Me.Button466.TabIndex = 79
        Me.Button466.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46064))
        Me.Button466.UseVisualStyleBackColor = True
        '
        'Panel43
        '
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel43.Controls.Add(Me.Button465)
        Me.Panel43.Controls.Add(Me.Label556)
        Me.Panel43.Controls.Add(Me.Label552)
        Me.Panel43.Controls.Add(Me.NumericUpDown308)
        Me.Panel43.Controls.Add(Me.NumericUpDown305)
        Me.Panel43.Controls.Add(Me.NumericUpDown309)
        Me.Panel43.Controls.Add(Me.Label553)
        Me.Panel43.Controls.Add(Me.Label557)
        Me.Panel43.Controls.Add(Me.Label554)
        Me.Panel43.Controls.Add(Me.Label555)
        Me.Panel43.Controls.Add(Me.NumericUpDown306)
        Me.Panel43.Controls.Add(Me.NumericUpDown307)
        Me.Panel43.Location = New System.Drawing.Point(694, 106)
        Me.Panel43.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46080))
        Me.Panel43.Size = New System.Drawing.Size(111, 135)
        Me.Panel43.TabIndex = 78
        '
        'Button465
        '
        Me.Button465.Location = New System.Drawing.Point(10, 3)
        Me.Button465.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46098))
        Me.Button465.Size = New System.Drawing.Size(86, 25)
        Me.Button465.TabIndex = 67
        Me.Button465.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46120))
        Me.Button465.UseVisualStyleBackColor = True
        '
        'Label556
        '
        Me.Label556.AutoSize = True
        Me.Label556.Location = New System.Drawing.Point(49, 111)
        Me.Label556.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46132))
        Me.Label556.Size = New System.Drawing.Size(11, 12)
        Me.Label556.TabIndex = 77
        Me.Label556.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642))
        '
        'Label552
        '
        Me.Label552.AutoSize = True
        Me.Label552.Location = New System.Drawing.Point(3, 40)
        Me.Label552.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46152))
        Me.Label552.Size = New System.Drawing.Size(17, 12)
        Me.Label552.TabIndex = 68
        Me.Label552.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46172))
        '
        'NumericUpDown308
        '
        Me.NumericUpDown308.Location = New System.Drawing.Point(60, 107)
        Me.NumericUpDown308.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown308.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46178))
        Me.NumericUpDown308.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown308.TabIndex = 76
        '
        'NumericUpDown305
        '
        Me.NumericUpDown305.Location = New System.Drawing.Point(20, 36)
        Me.NumericUpDown305.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown305.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown305.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46214))
        Me.NumericUpDown305.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown305.TabIndex = 44
        Me.NumericUpDown305.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown309
        '
        Me.NumericUpDown309.Location = New System.Drawing.Point(9, 107)
        Me.NumericUpDown309.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown309.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46250))
        Me.NumericUpDown309.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown309.TabIndex = 75
        '
        'Label553
        '
        Me.Label553.AutoSize = True
        Me.Label553.Location = New System.Drawing.Point(60, 40)
        Me.Label553.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46286))
        Me.Label553.Size = New System.Drawing.Size(41, 12)
        Me.Label553.TabIndex = 69
        Me.Label553.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46306))
        '
        'Label557
        '
        Me.Label557.AutoSize = True
        Me.Label557.Location = New System.Drawing.Point(29, 94)
        Me.Label557.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46316))
        Me.Label557.Size = New System.Drawing.Size(53, 12)
        Me.Label557.TabIndex = 74
        Me.Label557.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46336))
        '
        'Label554
        '
        Me.Label554.AutoSize = True
        Me.Label554.Location = New System.Drawing.Point(29, 58)
        Me.Label554.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46348))
        Me.Label554.Size = New System.Drawing.Size(53, 12)
        Me.Label554.TabIndex = 70
        Me.Label554.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46368))
        '
        'Label555
        '
        Me.Label555.AutoSize = True
        Me.Label555.Location = New System.Drawing.Point(49, 75)
        Me.Label555.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46380))
        Me.Label555.Size = New System.Drawing.Size(11, 12)
        Me.Label555.TabIndex = 73
        Me.Label555.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642))
        '
        'NumericUpDown306
        '
        Me.NumericUpDown306.Location = New System.Drawing.Point(9, 71)
        Me.NumericUpDown306.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown306.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46400))
        Me.NumericUpDown306.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown306.TabIndex = 71
        '
        'NumericUpDown307
        '
        Me.NumericUpDown307.Location = New System.Drawing.Point(60, 71)
        Me.NumericUpDown307.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown307.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46436))
        Me.NumericUpDown307.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown307.TabIndex = 72
        '
        'Button463
        '
        Me.Button463.Location = New System.Drawing.Point(557, 30)
        Me.Button463.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46472))
        Me.Button463.Size = New System.Drawing.Size(86, 23)
        Me.Button463.TabIndex = 66
        Me.Button463.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46494))
        Me.Button463.UseVisualStyleBackColor = True
        '
        'Label545
        '
        Me.Label545.AutoSize = True
        Me.Label545.Location = New System.Drawing.Point(561, 490)
        Me.Label545.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46502))
        Me.Label545.Size = New System.Drawing.Size(53, 12)
        Me.Label545.TabIndex = 65
        Me.Label545.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46522))
        '
        'CheckBox149
        '
        Me.CheckBox149.AutoSize = True
        Me.CheckBox149.Location = New System.Drawing.Point(661, 54)
        Me.CheckBox149.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46534))
        Me.CheckBox149.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox149.TabIndex = 64
        Me.CheckBox149.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46560))
        Me.CheckBox149.UseVisualStyleBackColor = True
        '
        'Button457
        '
        Me.Button457.Location = New System.Drawing.Point(759, 50)
        Me.Button457.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46576))
        Me.Button457.Size = New System.Drawing.Size(69, 23)
        Me.Button457.TabIndex = 63
        Me.Button457.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46598))
        Me.Button457.UseVisualStyleBackColor = True
        '
        'Button441
        '
        Me.Button441.Location = New System.Drawing.Point(557, 260)
        Me.Button441.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46610))
        Me.Button441.Size = New System.Drawing.Size(86, 23)
        Me.Button441.TabIndex = 50
        Me.Button441.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46632))
        Me.Button441.UseVisualStyleBackColor = True
        '
        'TextBox123
        '
        Me.TextBox123.Location = New System.Drawing.Point(723, 79)
        Me.TextBox123.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46648))
        Me.TextBox123.Size = New System.Drawing.Size(65, 21)
        Me.TextBox123.TabIndex = 49
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(692, 83)
        Me.Label221.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46672))
        Me.Label221.Size = New System.Drawing.Size(29, 12)
        Me.Label221.TabIndex = 48
        Me.Label221.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46692))
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.dgv交集工具)
        Me.GroupBox48.Location = New System.Drawing.Point(16, 35)
        Me.GroupBox48.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46700))
        Me.GroupBox48.Size = New System.Drawing.Size(538, 498)
        Me.GroupBox48.TabIndex = 47
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46724))
        '
        'dgv交集工具
        '
        Me.dgv交集工具.AllowDrop = True
        Me.dgv交集工具.AllowUserToAddRows = False
        Me.dgv交集工具.AllowUserToResizeRows = False
        Me.dgv交集工具.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv交集工具.BackgroundColor = System.Drawing.Color.White
        Me.dgv交集工具.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv交集工具.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column17, Me.Column8, Me.Column6, Me.Column18, Me.Column19, Me.Column20, Me._0D, Me._1D, Me._2D, Me._3D, Me.Column25})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font((Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974)), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv交集工具.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgv交集工具.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv交集工具.EnableHeadersVisualStyles = False
        Me.dgv交集工具.Location = New System.Drawing.Point(3, 17)
        Me.dgv交集工具.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46756))
        Me.dgv交集工具.RowHeadersVisible = False
        Me.dgv交集工具.RowTemplate.Height = 23
        Me.dgv交集工具.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv交集工具.Size = New System.Drawing.Size(532, 478)
        Me.dgv交集工具.TabIndex = 1
        '
        'Column17
        '
        Me.Column17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column17.FillWeight = 76.36552!
        Me.Column17.HeaderText = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46774))
        Me.Column17.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46782))
        Me.Column17.ReadOnly = True
        Me.Column17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column17.Width = 40
        '
        'Column8
        '
        Me.Column8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column8.HeaderText = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146))
        Me.Column8.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46802))
        Me.Column8.ReadOnly = True
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column8.Width = 40
        '
        'Column6
        '
        Me.Column6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Column6.FillWeight = 76.36552!
        Me.Column6.HeaderText = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46820))
        Me.Column6.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46828))
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column6.Width = 35
        '
        'Column18
        '
        Me.Column18.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column18.FillWeight = 76.36552!
        Me.Column18.HeaderText = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46846))
        Me.Column18.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46856))
        Me.Column18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column19
        '
        Me.Column19.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column19.FillWeight = 76.36552!
        Me.Column19.HeaderText = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46876))
        Me.Column19.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46888))
        '
        'Column20
        '
        Me.Column20.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column20.FillWeight = 76.36552!
        Me.Column20.HeaderText = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46692))
        Me.Column20.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46908))
        Me.Column20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column20.Width = 40
        '
        '_0D
        '
        Me._0D.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me._0D.HeaderText = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46928))
        Me._0D.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46936))
        Me._0D.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me._0D.Width = 30
        '
        '_1D
        '
        Me._1D.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me._1D.FillWeight = 133.779!
        Me._1D.HeaderText = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46946))
        Me._1D.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46954))
        Me._1D.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me._1D.Width = 30
        '
        '_2D
        '
        Me._2D.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me._2D.FillWeight = 146.3513!
        Me._2D.HeaderText = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46964))
        Me._2D.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46972))
        Me._2D.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me._2D.Width = 30
        '
        '_3D
        '
        Me._3D.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me._3D.FillWeight = 161.6767!
        Me._3D.HeaderText = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46982))
        Me._3D.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46990))
        Me._3D.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me._3D.Width = 30
        '
        'Column25
        '
        Me.Column25.FillWeight = 76.36552!
        Me.Column25.HeaderText = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(47000))
        Me.Column25.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(47008))
        Me.Column25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.TextBox29)
        Me.GroupBox45.Location = New System.Drawing.Point(658, 247)
        Me.GroupBox45.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(47028))
        Me.GroupBox45.Size = New System.Drawing.Size(173, 255)
        Me.GroupBox45.TabIndex = 46
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(47052))
        '
        'TextBox29
        '
        Me.TextBox29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox29.Location = New System.Drawing.Point(3, 17)
        Me.TextBox29.Multiline = True
        Me.TextBox29.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(47064))
        Me.TextBox29.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox29.Size = New System.Drawing.Size(167, 235)
        Me.TextBox29.TabIndex = 0
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font((Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974)), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label60.Location = New System.Drawing.Point(772, 25)
        Me.Label60.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(47086))
        Me.Label60.Size = New System.Drawing.Size(16, 16)
        Me.Label60.TabIndex = 45
        Me.Label60.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642))
        '
        'NumericUpDown58
        '
        Me.NumericUpDown58.Font = New System.Drawing.Font((Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974)), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown58.Location = New System.Drawing.Point(788, 23)
        Me.NumericUpDown58.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown58.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(47104))
        Me.NumericUpDown58.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown58.TabIndex = 44
        '
        'NumericUpDown59
        '
        Me.NumericUpDown59.Font = New System.Drawing.Font((Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974)), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown59.Location = New System.Drawing.Point(729, 23)
        Me.NumericUpDown59.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown59.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(47138))
        Me.NumericUpDown59.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown59.TabIndex = 43
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(676, 27)
        Me.Label61.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(47172))
        Me.Label61.Size = New System.Drawing.Size(53, 12)
        Me.Label61.TabIndex = 42
        Me.Label61.Text = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(47190))
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(563, 465)
        Me.TextBox41.MaxLength = 3
        Me.TextBox41.Name = (Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(47202))
        Me.TextBox41.Size = New System.Drawing.Size(69, 21)
        Me.TextBox41.TabIndex = 38
        '
        'Label33
        '
        Me.Label33.AutoSize = True
    End Sub
End Class
