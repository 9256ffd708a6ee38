Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart43()
        Dim DataGridViewCellStyle109 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle110 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ComboBox37.Items.AddRange(New Object() {Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3658), Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3664), Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3670), Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3676), Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11678), Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11686), Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11694), Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3734), Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3742), Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3822), Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11702), Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11712), Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11722), Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11732)})
        Me.ComboBox37.Location = New System.Drawing.Point(590, 15)
        Me.ComboBox37.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73498)
        Me.ComboBox37.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox37.TabIndex = 43
        '
        'Label406
        '
        Me.Label406.AutoSize = True
        Me.Label406.Location = New System.Drawing.Point(573, 19)
        Me.Label406.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73522)
        Me.Label406.Size = New System.Drawing.Size(17, 12)
        Me.Label406.TabIndex = 24
        Me.Label406.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11786)
        '
        'Label408
        '
        Me.Label408.AutoSize = True
        Me.Label408.Location = New System.Drawing.Point(556, 19)
        Me.Label408.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73542)
        Me.Label408.Size = New System.Drawing.Size(17, 12)
        Me.Label408.TabIndex = 13
        Me.Label408.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53130)
        '
        'NumericUpDown206
        '
        Me.NumericUpDown206.Location = New System.Drawing.Point(447, 15)
        Me.NumericUpDown206.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown206.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown206.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73562)
        Me.NumericUpDown206.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown206.TabIndex = 12
        Me.NumericUpDown206.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button258
        '
        Me.Button258.Location = New System.Drawing.Point(758, 14)
        Me.Button258.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73598)
        Me.Button258.Size = New System.Drawing.Size(65, 23)
        Me.Button258.TabIndex = 11
        Me.Button258.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53218)
        Me.Button258.UseVisualStyleBackColor = True
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.Button263)
        Me.TabPage22.Controls.Add(Me.ComboBox69)
        Me.TabPage22.Controls.Add(Me.Button264)
        Me.TabPage22.Controls.Add(Me.Button265)
        Me.TabPage22.Controls.Add(Me.Button336)
        Me.TabPage22.Controls.Add(Me.Button340)
        Me.TabPage22.Controls.Add(Me.Button416)
        Me.TabPage22.Controls.Add(Me.GroupBox106)
        Me.TabPage22.Controls.Add(Me.GroupBox107)
        Me.TabPage22.Controls.Add(Me.GroupBox104)
        Me.TabPage22.Controls.Add(Me.GroupBox105)
        Me.TabPage22.Controls.Add(Me.GroupBox125)
        Me.TabPage22.Location = New System.Drawing.Point(4, 49)
        Me.TabPage22.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73620)
        Me.TabPage22.Size = New System.Drawing.Size(830, 492)
        Me.TabPage22.TabIndex = 8
        Me.TabPage22.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45326)
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'Button263
        '
        Me.Button263.Location = New System.Drawing.Point(168, 460)
        Me.Button263.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73642)
        Me.Button263.Size = New System.Drawing.Size(22, 23)
        Me.Button263.TabIndex = 80
        Me.Button263.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51890)
        Me.Button263.UseVisualStyleBackColor = True
        '
        'ComboBox69
        '
        Me.ComboBox69.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox69.FormattingEnabled = True
        Me.ComboBox69.Items.AddRange(New Object() {Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51896), Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51908), Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51920)})
        Me.ComboBox69.Location = New System.Drawing.Point(248, 461)
        Me.ComboBox69.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73664)
        Me.ComboBox69.Size = New System.Drawing.Size(78, 20)
        Me.ComboBox69.TabIndex = 79
        '
        'Button264
        '
        Me.Button264.Location = New System.Drawing.Point(326, 460)
        Me.Button264.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73688)
        Me.Button264.Size = New System.Drawing.Size(86, 23)
        Me.Button264.TabIndex = 78
        Me.Button264.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51980)
        Me.Button264.UseVisualStyleBackColor = True
        '
        'Button265
        '
        Me.Button265.Location = New System.Drawing.Point(44, 460)
        Me.Button265.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73710)
        Me.Button265.Size = New System.Drawing.Size(38, 23)
        Me.Button265.TabIndex = 77
        Me.Button265.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(15160)
        Me.Button265.UseVisualStyleBackColor = True
        '
        'Button336
        '
        Me.Button336.Location = New System.Drawing.Point(6, 460)
        Me.Button336.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73732)
        Me.Button336.Size = New System.Drawing.Size(38, 23)
        Me.Button336.TabIndex = 76
        Me.Button336.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(15132)
        Me.Button336.UseVisualStyleBackColor = True
        '
        'Button340
        '
        Me.Button340.Location = New System.Drawing.Point(190, 460)
        Me.Button340.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73754)
        Me.Button340.Size = New System.Drawing.Size(58, 23)
        Me.Button340.TabIndex = 75
        Me.Button340.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52124)
        Me.Button340.UseVisualStyleBackColor = True
        '
        'Button416
        '
        Me.Button416.Location = New System.Drawing.Point(82, 460)
        Me.Button416.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73776)
        Me.Button416.Size = New System.Drawing.Size(86, 23)
        Me.Button416.TabIndex = 74
        Me.Button416.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55028)
        Me.Button416.UseVisualStyleBackColor = True
        '
        'GroupBox106
        '
        Me.GroupBox106.Controls.Add(Me.Label388)
        Me.GroupBox106.Controls.Add(Me.NumericUpDown226)
        Me.GroupBox106.Controls.Add(Me.NumericUpDown227)
        Me.GroupBox106.Controls.Add(Me.Label389)
        Me.GroupBox106.Controls.Add(Me.Label390)
        Me.GroupBox106.Controls.Add(Me.Button339)
        Me.GroupBox106.Controls.Add(Me.CheckBox166)
        Me.GroupBox106.Controls.Add(Me.Label479)
        Me.GroupBox106.Controls.Add(Me.NumericUpDown273)
        Me.GroupBox106.Controls.Add(Me.NumericUpDown274)
        Me.GroupBox106.Controls.Add(Me.Label480)
        Me.GroupBox106.Controls.Add(Me.Label481)
        Me.GroupBox106.Location = New System.Drawing.Point(421, 53)
        Me.GroupBox106.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73798)
        Me.GroupBox106.Size = New System.Drawing.Size(403, 53)
        Me.GroupBox106.TabIndex = 73
        Me.GroupBox106.TabStop = False
        Me.GroupBox106.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52580)
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.Location = New System.Drawing.Point(243, 25)
        Me.Label388.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73824)
        Me.Label388.Size = New System.Drawing.Size(17, 12)
        Me.Label388.TabIndex = 27
        Me.Label388.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52612)
        '
        'NumericUpDown226
        '
        Me.NumericUpDown226.Location = New System.Drawing.Point(214, 21)
        Me.NumericUpDown226.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown226.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown226.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73844)
        Me.NumericUpDown226.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown226.TabIndex = 26
        Me.NumericUpDown226.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown227
        '
        Me.NumericUpDown227.Location = New System.Drawing.Point(174, 21)
        Me.NumericUpDown227.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown227.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown227.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73880)
        Me.NumericUpDown227.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown227.TabIndex = 25
        Me.NumericUpDown227.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.Location = New System.Drawing.Point(203, 25)
        Me.Label389.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73916)
        Me.Label389.Size = New System.Drawing.Size(11, 12)
        Me.Label389.TabIndex = 24
        Me.Label389.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'Label390
        '
        Me.Label390.AutoSize = True
        Me.Label390.Location = New System.Drawing.Point(145, 25)
        Me.Label390.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73936)
        Me.Label390.Size = New System.Drawing.Size(29, 12)
        Me.Label390.TabIndex = 23
        Me.Label390.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52730)
        '
        'Button339
        '
        Me.Button339.Location = New System.Drawing.Point(332, 20)
        Me.Button339.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73956)
        Me.Button339.Size = New System.Drawing.Size(65, 23)
        Me.Button339.TabIndex = 20
        Me.Button339.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52760)
        Me.Button339.UseVisualStyleBackColor = True
        '
        'CheckBox166
        '
        Me.CheckBox166.AutoSize = True
        Me.CheckBox166.Location = New System.Drawing.Point(260, 23)
        Me.CheckBox166.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73978)
        Me.CheckBox166.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox166.TabIndex = 22
        Me.CheckBox166.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49350)
        Me.CheckBox166.UseVisualStyleBackColor = True
        '
        'Label479
        '
        Me.Label479.AutoSize = True
        Me.Label479.Location = New System.Drawing.Point(104, 25)
        Me.Label479.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74004)
        Me.Label479.Size = New System.Drawing.Size(41, 12)
        Me.Label479.TabIndex = 16
        Me.Label479.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52818)
        '
        'NumericUpDown273
        '
        Me.NumericUpDown273.Location = New System.Drawing.Point(75, 21)
        Me.NumericUpDown273.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown273.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown273.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74024)
        Me.NumericUpDown273.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown273.TabIndex = 15
        Me.NumericUpDown273.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown274
        '
        Me.NumericUpDown274.Location = New System.Drawing.Point(35, 21)
        Me.NumericUpDown274.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown274.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown274.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74060)
        Me.NumericUpDown274.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown274.TabIndex = 14
        Me.NumericUpDown274.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label480
        '
        Me.Label480.AutoSize = True
        Me.Label480.Location = New System.Drawing.Point(64, 25)
        Me.Label480.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74096)
        Me.Label480.Size = New System.Drawing.Size(11, 12)
        Me.Label480.TabIndex = 13
        Me.Label480.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'Label481
        '
        Me.Label481.AutoSize = True
        Me.Label481.Location = New System.Drawing.Point(6, 25)
        Me.Label481.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74116)
        Me.Label481.Size = New System.Drawing.Size(29, 12)
        Me.Label481.TabIndex = 12
        Me.Label481.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52940)
        '
        'GroupBox107
        '
        Me.GroupBox107.Controls.Add(Me.CheckBox150)
        Me.GroupBox107.Controls.Add(Me.CheckBox188)
        Me.GroupBox107.Controls.Add(Me.Label401)
        Me.GroupBox107.Controls.Add(Me.Label402)
        Me.GroupBox107.Controls.Add(Me.Label403)
        Me.GroupBox107.Controls.Add(Me.Label404)
        Me.GroupBox107.Controls.Add(Me.Label405)
        Me.GroupBox107.Controls.Add(Me.Label407)
        Me.GroupBox107.Controls.Add(Me.NumericUpDown228)
        Me.GroupBox107.Controls.Add(Me.NumericUpDown229)
        Me.GroupBox107.Controls.Add(Me.Label409)
        Me.GroupBox107.Controls.Add(Me.NumericUpDown231)
        Me.GroupBox107.Controls.Add(Me.NumericUpDown232)
        Me.GroupBox107.Controls.Add(Me.NumericUpDown233)
        Me.GroupBox107.Controls.Add(Me.NumericUpDown234)
        Me.GroupBox107.Controls.Add(Me.Label410)
        Me.GroupBox107.Controls.Add(Me.NumericUpDown235)
        Me.GroupBox107.Controls.Add(Me.Label413)
        Me.GroupBox107.Controls.Add(Me.Button266)
        Me.GroupBox107.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox107.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74136)
        Me.GroupBox107.Size = New System.Drawing.Size(824, 44)
        Me.GroupBox107.TabIndex = 72
        Me.GroupBox107.TabStop = False
        Me.GroupBox107.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53034)
        '
        'CheckBox150
        '
        Me.CheckBox150.AutoSize = True
        Me.CheckBox150.Location = New System.Drawing.Point(685, 19)
        Me.CheckBox150.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74162)
        Me.CheckBox150.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox150.TabIndex = 80
        Me.CheckBox150.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53072)
        Me.CheckBox150.UseVisualStyleBackColor = True
        '
        'CheckBox188
        '
        Me.CheckBox188.AutoSize = True
        Me.CheckBox188.Location = New System.Drawing.Point(625, 19)
        Me.CheckBox188.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74188)
        Me.CheckBox188.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox188.TabIndex = 79
        Me.CheckBox188.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(44996)
        Me.CheckBox188.UseVisualStyleBackColor = True
        '
        'Label401
        '
        Me.Label401.AutoSize = True
        Me.Label401.Location = New System.Drawing.Point(375, 19)
        Me.Label401.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74214)
        Me.Label401.Size = New System.Drawing.Size(17, 12)
        Me.Label401.TabIndex = 78
        Me.Label401.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53104)
        '
        'Label402
        '
        Me.Label402.AutoSize = True
        Me.Label402.Location = New System.Drawing.Point(236, 19)
        Me.Label402.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74234)
        Me.Label402.Size = New System.Drawing.Size(11, 12)
        Me.Label402.TabIndex = 76
        Me.Label402.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53190)
        '
        'Label403
        '
        Me.Label403.AutoSize = True
        Me.Label403.Location = New System.Drawing.Point(102, 19)
        Me.Label403.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74254)
        Me.Label403.Size = New System.Drawing.Size(41, 12)
        Me.Label403.TabIndex = 77
        Me.Label403.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53250)
        '
        'Label404
        '
        Me.Label404.AutoSize = True
        Me.Label404.Location = New System.Drawing.Point(2, 19)
        Me.Label404.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74274)
        Me.Label404.Size = New System.Drawing.Size(53, 12)
        Me.Label404.TabIndex = 73
        Me.Label404.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53280)
        '
        'Label405
        '
        Me.Label405.AutoSize = True
        Me.Label405.Location = New System.Drawing.Point(247, 19)
        Me.Label405.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74294)
        Me.Label405.Size = New System.Drawing.Size(77, 12)
        Me.Label405.TabIndex = 74
        Me.Label405.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53312)
        '
        'Label407
        '
        Me.Label407.AutoSize = True
        Me.Label407.Location = New System.Drawing.Point(430, 19)
        Me.Label407.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74314)
        Me.Label407.Size = New System.Drawing.Size(17, 12)
        Me.Label407.TabIndex = 75
        Me.Label407.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53348)
        '
        'NumericUpDown228
        '
        Me.NumericUpDown228.Location = New System.Drawing.Point(392, 15)
        Me.NumericUpDown228.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown228.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown228.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74334)
        Me.NumericUpDown228.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown228.TabIndex = 72
        Me.NumericUpDown228.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown229
        '
        Me.NumericUpDown229.Location = New System.Drawing.Point(324, 15)
        Me.NumericUpDown229.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown229.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown229.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74370)
        Me.NumericUpDown229.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown229.TabIndex = 71
        Me.NumericUpDown229.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label409
        '
        Me.Label409.AutoSize = True
        Me.Label409.Location = New System.Drawing.Point(181, 19)
        Me.Label409.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74406)
        Me.Label409.Size = New System.Drawing.Size(17, 12)
        Me.Label409.TabIndex = 70
        Me.Label409.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53442)
        '
        'NumericUpDown231
        '
        Me.NumericUpDown231.Location = New System.Drawing.Point(198, 15)
        Me.NumericUpDown231.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74426)
        Me.NumericUpDown231.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown231.TabIndex = 69
        Me.NumericUpDown231.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown232
        '
        Me.NumericUpDown232.Location = New System.Drawing.Point(143, 15)
        Me.NumericUpDown232.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74462)
        Me.NumericUpDown232.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown232.TabIndex = 68
        Me.NumericUpDown232.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown233
        '
        Me.NumericUpDown233.Location = New System.Drawing.Point(55, 15)
        Me.NumericUpDown233.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.NumericUpDown233.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown233.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74498)
        Me.NumericUpDown233.Size = New System.Drawing.Size(47, 21)
        Me.NumericUpDown233.TabIndex = 67
        Me.NumericUpDown233.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown234
        '
        Me.NumericUpDown234.Location = New System.Drawing.Point(514, 15)
        Me.NumericUpDown234.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown234.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown234.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74534)
        Me.NumericUpDown234.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown234.TabIndex = 47
        Me.NumericUpDown234.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.Label410.Location = New System.Drawing.Point(503, 19)
        Me.Label410.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74570)
        Me.Label410.Size = New System.Drawing.Size(11, 12)
        Me.Label410.TabIndex = 46
        Me.Label410.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(73436)
        '
        'NumericUpDown235
        '
        Me.NumericUpDown235.Location = New System.Drawing.Point(474, 15)
        Me.NumericUpDown235.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown235.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown235.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74590)
        Me.NumericUpDown235.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown235.TabIndex = 45
        Me.NumericUpDown235.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label413
        '
        Me.Label413.AutoSize = True
        Me.Label413.Location = New System.Drawing.Point(543, 19)
        Me.Label413.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74626)
        Me.Label413.Size = New System.Drawing.Size(17, 12)
        Me.Label413.TabIndex = 13
        Me.Label413.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53130)
        '
        'Button266
        '
        Me.Button266.Location = New System.Drawing.Point(757, 14)
        Me.Button266.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74646)
        Me.Button266.Size = New System.Drawing.Size(65, 23)
        Me.Button266.TabIndex = 11
        Me.Button266.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53218)
        Me.Button266.UseVisualStyleBackColor = True
        '
        'GroupBox104
        '
        Me.GroupBox104.Controls.Add(Me.TextBox131)
        Me.GroupBox104.Location = New System.Drawing.Point(421, 367)
        Me.GroupBox104.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74668)
        Me.GroupBox104.Size = New System.Drawing.Size(403, 119)
        Me.GroupBox104.TabIndex = 70
        Me.GroupBox104.TabStop = False
        Me.GroupBox104.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52066)
        '
        'TextBox131
        '
        Me.TextBox131.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox131.Location = New System.Drawing.Point(3, 17)
        Me.TextBox131.Multiline = True
        Me.TextBox131.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74694)
        Me.TextBox131.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox131.Size = New System.Drawing.Size(397, 99)
        Me.TextBox131.TabIndex = 0
        '
        'GroupBox105
        '
        Me.GroupBox105.Controls.Add(Me.Label522)
        Me.GroupBox105.Controls.Add(Me.Label523)
        Me.GroupBox105.Controls.Add(Me.NumericUpDown289)
        Me.GroupBox105.Controls.Add(Me.NumericUpDown290)
        Me.GroupBox105.Controls.Add(Me.Label524)
        Me.GroupBox105.Controls.Add(Me.Label525)
        Me.GroupBox105.Controls.Add(Me.NumericUpDown291)
        Me.GroupBox105.Controls.Add(Me.NumericUpDown292)
        Me.GroupBox105.Controls.Add(Me.Button338)
        Me.GroupBox105.Controls.Add(Me.Button372)
        Me.GroupBox105.Controls.Add(Me.Button373)
        Me.GroupBox105.Controls.Add(Me.Button391)
        Me.GroupBox105.Controls.Add(Me.DataGridView14)
        Me.GroupBox105.Location = New System.Drawing.Point(421, 119)
        Me.GroupBox105.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74718)
        Me.GroupBox105.Size = New System.Drawing.Size(406, 242)
        Me.GroupBox105.TabIndex = 65
        Me.GroupBox105.TabStop = False
        Me.GroupBox105.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52198)
        '
        'Label522
        '
        Me.Label522.AutoSize = True
        Me.Label522.Location = New System.Drawing.Point(232, 188)
        Me.Label522.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74744)
        Me.Label522.Size = New System.Drawing.Size(53, 12)
        Me.Label522.TabIndex = 101
        Me.Label522.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(16538)
        '
        'Label523
        '
        Me.Label523.AutoSize = True
        Me.Label523.Location = New System.Drawing.Point(322, 188)
        Me.Label523.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74764)
        Me.Label523.Size = New System.Drawing.Size(11, 12)
        Me.Label523.TabIndex = 98
        Me.Label523.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'NumericUpDown289
        '
        Me.NumericUpDown289.Location = New System.Drawing.Point(285, 184)
        Me.NumericUpDown289.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown289.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74784)
        Me.NumericUpDown289.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown289.TabIndex = 99
        '
        'NumericUpDown290
        '
        Me.NumericUpDown290.Location = New System.Drawing.Point(333, 184)
        Me.NumericUpDown290.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown290.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74820)
        Me.NumericUpDown290.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown290.TabIndex = 100
        Me.NumericUpDown290.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label524
        '
        Me.Label524.AutoSize = True
        Me.Label524.Location = New System.Drawing.Point(94, 188)
        Me.Label524.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74856)
        Me.Label524.Size = New System.Drawing.Size(53, 12)
        Me.Label524.TabIndex = 97
        Me.Label524.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1032)
        '
        'Label525
        '
        Me.Label525.AutoSize = True
        Me.Label525.Location = New System.Drawing.Point(184, 188)
        Me.Label525.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74876)
        Me.Label525.Size = New System.Drawing.Size(11, 12)
        Me.Label525.TabIndex = 94
        Me.Label525.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'NumericUpDown291
        '
        Me.NumericUpDown291.Location = New System.Drawing.Point(147, 184)
        Me.NumericUpDown291.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown291.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74896)
        Me.NumericUpDown291.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown291.TabIndex = 95
        '
        'NumericUpDown292
        '
        Me.NumericUpDown292.Location = New System.Drawing.Point(195, 184)
        Me.NumericUpDown292.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown292.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74932)
        Me.NumericUpDown292.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown292.TabIndex = 96
        Me.NumericUpDown292.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button338
        '
        Me.Button338.Location = New System.Drawing.Point(125, 213)
        Me.Button338.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74968)
        Me.Button338.Size = New System.Drawing.Size(27, 23)
        Me.Button338.TabIndex = 64
        Me.Button338.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52248)
        Me.Button338.UseVisualStyleBackColor = True
        '
        'Button372
        '
        Me.Button372.Location = New System.Drawing.Point(98, 213)
        Me.Button372.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(74990)
        Me.Button372.Size = New System.Drawing.Size(27, 23)
        Me.Button372.TabIndex = 63
        Me.Button372.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52276)
        Me.Button372.UseVisualStyleBackColor = True
        '
        'Button373
        '
        Me.Button373.Location = New System.Drawing.Point(189, 213)
        Me.Button373.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(75012)
        Me.Button373.Size = New System.Drawing.Size(61, 23)
        Me.Button373.TabIndex = 62
        Me.Button373.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(48278)
        Me.Button373.UseVisualStyleBackColor = True
        '
        'Button391
        '
        Me.Button391.Location = New System.Drawing.Point(152, 213)
        Me.Button391.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(75034)
        Me.Button391.Size = New System.Drawing.Size(37, 23)
        Me.Button391.TabIndex = 61
        Me.Button391.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52198)
        Me.Button391.UseVisualStyleBackColor = True
        '
        'DataGridView14
        '
        Me.DataGridView14.AllowUserToAddRows = False
        Me.DataGridView14.AllowUserToDeleteRows = False
        Me.DataGridView14.AllowUserToResizeColumns = False
        Me.DataGridView14.AllowUserToResizeRows = False
        Me.DataGridView14.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle109.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle109.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle109.Font = New System.Drawing.Font(Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle109.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle109.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle109.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle109.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView14.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle109
        Me.DataGridView14.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView14.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewCheckBoxColumn35})
        Me.DataGridView14.EnableHeadersVisualStyles = False
        Me.DataGridView14.Location = New System.Drawing.Point(3, 17)
        Me.DataGridView14.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(75056)
        Me.DataGridView14.RowHeadersVisible = False
        DataGridViewCellStyle110.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle110.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle110.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView14.RowsDefaultCellStyle = DataGridViewCellStyle110
        Me.DataGridView14.RowTemplate.Height = 18
        Me.DataGridView14.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView14.Size = New System.Drawing.Size(397, 161)
        Me.DataGridView14.TabIndex = 12
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn67.HeaderText = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46820)
        Me.DataGridViewTextBoxColumn67.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(75088)
        Me.DataGridViewTextBoxColumn67.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn67.Width = 35
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn68.HeaderText = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52354)
        Me.DataGridViewTextBoxColumn68.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(75146)
        Me.DataGridViewTextBoxColumn68.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn35
        '
        Me.DataGridViewCheckBoxColumn35.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewCheckBoxColumn35.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn35.HeaderText = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146)
        Me.DataGridViewCheckBoxColumn35.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(75204)
        Me.DataGridViewCheckBoxColumn35.Width = 35
        '
        'GroupBox125
        '
        Me.GroupBox125.Controls.Add(Me.TabControl18)
        Me.GroupBox125.Location = New System.Drawing.Point(3, 53)
        Me.GroupBox125.Name = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(75264)
        Me.GroupBox125.Size = New System.Drawing.Size(412, 404)
        Me.GroupBox125.TabIndex = 63
        Me.GroupBox125.TabStop = False
        Me.GroupBox125.Text = Global.vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52972)
        '
        'TabControl18
        '
        Me.TabControl18.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
