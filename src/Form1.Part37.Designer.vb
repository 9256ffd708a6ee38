Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart37()
        '
        'Label496
        '
        Me.Label496.Size = New System.Drawing.Size(53, 12)
        Me.Label496.TabIndex = 88
        Me.Label496.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1032)
        '
        'Button307
        '
        Me.Button307.Location = New System.Drawing.Point(22, 210)
        Me.Button307.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63392)
        Me.Button307.Size = New System.Drawing.Size(40, 23)
        Me.Button307.TabIndex = 87
        Me.Button307.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11316)
        Me.Button307.UseVisualStyleBackColor = True
        '
        'Button308
        '
        Me.Button308.Location = New System.Drawing.Point(154, 210)
        Me.Button308.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63414)
        Me.Button308.Size = New System.Drawing.Size(27, 23)
        Me.Button308.TabIndex = 86
        Me.Button308.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52248)
        Me.Button308.UseVisualStyleBackColor = True
        '
        'Button360
        '
        Me.Button360.Location = New System.Drawing.Point(127, 210)
        Me.Button360.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63436)
        Me.Button360.Size = New System.Drawing.Size(27, 23)
        Me.Button360.TabIndex = 85
        Me.Button360.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52276)
        Me.Button360.UseVisualStyleBackColor = True
        '
        'Button361
        '
        Me.Button361.Location = New System.Drawing.Point(224, 210)
        Me.Button361.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63458)
        Me.Button361.Size = New System.Drawing.Size(61, 23)
        Me.Button361.TabIndex = 84
        Me.Button361.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(48278)
        Me.Button361.UseVisualStyleBackColor = True
        '
        'Button384
        '
        Me.Button384.Location = New System.Drawing.Point(187, 210)
        Me.Button384.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63480)
        Me.Button384.Size = New System.Drawing.Size(37, 23)
        Me.Button384.TabIndex = 83
        Me.Button384.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52198)
        Me.Button384.UseVisualStyleBackColor = True
        '
        'Label514
        '
        Me.Label514.AutoSize = True
        Me.Label514.Location = New System.Drawing.Point(112, 189)
        Me.Label514.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63502)
        Me.Label514.Size = New System.Drawing.Size(11, 12)
        Me.Label514.TabIndex = 80
        Me.Label514.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'NumericUpDown281
        '
        Me.NumericUpDown281.Location = New System.Drawing.Point(75, 185)
        Me.NumericUpDown281.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown281.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63522)
        Me.NumericUpDown281.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown281.TabIndex = 81
        '
        'NumericUpDown282
        '
        Me.NumericUpDown282.Location = New System.Drawing.Point(123, 185)
        Me.NumericUpDown282.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown282.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63558)
        Me.NumericUpDown282.Size = New System.Drawing.Size(37, 21)
        Me.NumericUpDown282.TabIndex = 82
        Me.NumericUpDown282.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBox41
        '
        Me.ComboBox41.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Items.AddRange(New Object() {vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3658), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3664), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3670), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3676), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11678), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11686), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11694), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3734), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3742), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3822), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11702), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11712), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11722), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11732)})
        Me.ComboBox41.Location = New System.Drawing.Point(79, 211)
        Me.ComboBox41.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63594)
        Me.ComboBox41.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox41.TabIndex = 79
        '
        'Label515
        '
        Me.Label515.AutoSize = True
        Me.Label515.Location = New System.Drawing.Point(62, 215)
        Me.Label515.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63618)
        Me.Label515.Size = New System.Drawing.Size(17, 12)
        Me.Label515.TabIndex = 78
        Me.Label515.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11786)
        '
        'GroupBox78
        '
        Me.GroupBox78.Controls.Add(Me.Label311)
        Me.GroupBox78.Controls.Add(Me.NumericUpDown112)
        Me.GroupBox78.Controls.Add(Me.NumericUpDown113)
        Me.GroupBox78.Controls.Add(Me.Label312)
        Me.GroupBox78.Controls.Add(Me.Label313)
        Me.GroupBox78.Controls.Add(Me.Button309)
        Me.GroupBox78.Controls.Add(Me.CheckBox159)
        Me.GroupBox78.Controls.Add(Me.Label448)
        Me.GroupBox78.Controls.Add(Me.NumericUpDown261)
        Me.GroupBox78.Controls.Add(Me.NumericUpDown262)
        Me.GroupBox78.Controls.Add(Me.Label449)
        Me.GroupBox78.Controls.Add(Me.Label450)
        Me.GroupBox78.Location = New System.Drawing.Point(423, 55)
        Me.GroupBox78.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63638)
        Me.GroupBox78.Size = New System.Drawing.Size(403, 53)
        Me.GroupBox78.TabIndex = 45
        Me.GroupBox78.TabStop = False
        Me.GroupBox78.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52580)
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Location = New System.Drawing.Point(243, 25)
        Me.Label311.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63662)
        Me.Label311.Size = New System.Drawing.Size(17, 12)
        Me.Label311.TabIndex = 27
        Me.Label311.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52612)
        '
        'NumericUpDown112
        '
        Me.NumericUpDown112.Location = New System.Drawing.Point(214, 21)
        Me.NumericUpDown112.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown112.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown112.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63682)
        Me.NumericUpDown112.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown112.TabIndex = 26
        Me.NumericUpDown112.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown113
        '
        Me.NumericUpDown113.Location = New System.Drawing.Point(174, 21)
        Me.NumericUpDown113.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown113.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown113.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63718)
        Me.NumericUpDown113.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown113.TabIndex = 25
        Me.NumericUpDown113.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Location = New System.Drawing.Point(203, 25)
        Me.Label312.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63754)
        Me.Label312.Size = New System.Drawing.Size(11, 12)
        Me.Label312.TabIndex = 24
        Me.Label312.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Location = New System.Drawing.Point(145, 25)
        Me.Label313.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63774)
        Me.Label313.Size = New System.Drawing.Size(29, 12)
        Me.Label313.TabIndex = 23
        Me.Label313.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52730)
        '
        'Button309
        '
        Me.Button309.Location = New System.Drawing.Point(332, 20)
        Me.Button309.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63794)
        Me.Button309.Size = New System.Drawing.Size(65, 23)
        Me.Button309.TabIndex = 20
        Me.Button309.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52760)
        Me.Button309.UseVisualStyleBackColor = True
        '
        'CheckBox159
        '
        Me.CheckBox159.AutoSize = True
        Me.CheckBox159.Location = New System.Drawing.Point(260, 23)
        Me.CheckBox159.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63816)
        Me.CheckBox159.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox159.TabIndex = 22
        Me.CheckBox159.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49350)
        Me.CheckBox159.UseVisualStyleBackColor = True
        '
        'Label448
        '
        Me.Label448.AutoSize = True
        Me.Label448.Location = New System.Drawing.Point(104, 25)
        Me.Label448.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63842)
        Me.Label448.Size = New System.Drawing.Size(41, 12)
        Me.Label448.TabIndex = 16
        Me.Label448.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52818)
        '
        'NumericUpDown261
        '
        Me.NumericUpDown261.Location = New System.Drawing.Point(75, 21)
        Me.NumericUpDown261.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown261.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown261.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63862)
        Me.NumericUpDown261.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown261.TabIndex = 15
        Me.NumericUpDown261.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown262
        '
        Me.NumericUpDown262.Location = New System.Drawing.Point(35, 21)
        Me.NumericUpDown262.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown262.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown262.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63898)
        Me.NumericUpDown262.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown262.TabIndex = 14
        Me.NumericUpDown262.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label449
        '
        Me.Label449.AutoSize = True
        Me.Label449.Location = New System.Drawing.Point(64, 25)
        Me.Label449.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63934)
        Me.Label449.Size = New System.Drawing.Size(11, 12)
        Me.Label449.TabIndex = 13
        Me.Label449.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'Label450
        '
        Me.Label450.AutoSize = True
        Me.Label450.Location = New System.Drawing.Point(6, 25)
        Me.Label450.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63954)
        Me.Label450.Size = New System.Drawing.Size(29, 12)
        Me.Label450.TabIndex = 12
        Me.Label450.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52940)
        '
        'GroupBox119
        '
        Me.GroupBox119.Controls.Add(Me.CheckBox179)
        Me.GroupBox119.Controls.Add(Me.CheckBox180)
        Me.GroupBox119.Controls.Add(Me.ComboBox27)
        Me.GroupBox119.Controls.Add(Me.Label310)
        Me.GroupBox119.Controls.Add(Me.Label314)
        Me.GroupBox119.Controls.Add(Me.Label315)
        Me.GroupBox119.Controls.Add(Me.NumericUpDown154)
        Me.GroupBox119.Controls.Add(Me.Label316)
        Me.GroupBox119.Controls.Add(Me.Button310)
        Me.GroupBox119.Controls.Add(Me.Label317)
        Me.GroupBox119.Controls.Add(Me.Label318)
        Me.GroupBox119.Controls.Add(Me.Label319)
        Me.GroupBox119.Controls.Add(Me.Label320)
        Me.GroupBox119.Controls.Add(Me.NumericUpDown155)
        Me.GroupBox119.Controls.Add(Me.NumericUpDown156)
        Me.GroupBox119.Controls.Add(Me.Label321)
        Me.GroupBox119.Controls.Add(Me.NumericUpDown157)
        Me.GroupBox119.Controls.Add(Me.NumericUpDown158)
        Me.GroupBox119.Controls.Add(Me.NumericUpDown159)
        Me.GroupBox119.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox119.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(63974)
        Me.GroupBox119.Size = New System.Drawing.Size(821, 44)
        Me.GroupBox119.TabIndex = 44
        Me.GroupBox119.TabStop = False
        Me.GroupBox119.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53034)
        '
        'CheckBox179
        '
        Me.CheckBox179.AutoSize = True
        Me.CheckBox179.Location = New System.Drawing.Point(667, 16)
        Me.CheckBox179.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64000)
        Me.CheckBox179.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox179.TabIndex = 70
        Me.CheckBox179.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53072)
        Me.CheckBox179.UseVisualStyleBackColor = True
        '
        'CheckBox180
        '
        Me.CheckBox180.AutoSize = True
        Me.CheckBox180.Location = New System.Drawing.Point(619, 16)
        Me.CheckBox180.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64026)
        Me.CheckBox180.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox180.TabIndex = 69
        Me.CheckBox180.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11610)
        Me.CheckBox180.UseVisualStyleBackColor = True
        '
        'ComboBox27
        '
        Me.ComboBox27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3658), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3664), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3670), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3676), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11678), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11686), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11694), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3734), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3742), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3822), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11702), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11712), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11722), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11732)})
        Me.ComboBox27.Location = New System.Drawing.Point(547, 14)
        Me.ComboBox27.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64052)
        Me.ComboBox27.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox27.TabIndex = 68
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(530, 18)
        Me.Label310.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64076)
        Me.Label310.Size = New System.Drawing.Size(17, 12)
        Me.Label310.TabIndex = 67
        Me.Label310.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11786)
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Location = New System.Drawing.Point(401, 18)
        Me.Label314.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64096)
        Me.Label314.Size = New System.Drawing.Size(17, 12)
        Me.Label314.TabIndex = 66
        Me.Label314.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53104)
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Location = New System.Drawing.Point(513, 18)
        Me.Label315.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64116)
        Me.Label315.Size = New System.Drawing.Size(17, 12)
        Me.Label315.TabIndex = 65
        Me.Label315.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53130)
        '
        'NumericUpDown154
        '
        Me.NumericUpDown154.Location = New System.Drawing.Point(484, 14)
        Me.NumericUpDown154.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown154.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown154.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64136)
        Me.NumericUpDown154.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown154.TabIndex = 64
        Me.NumericUpDown154.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Location = New System.Drawing.Point(247, 18)
        Me.Label316.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64172)
        Me.Label316.Size = New System.Drawing.Size(11, 12)
        Me.Label316.TabIndex = 62
        Me.Label316.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53190)
        '
        'Button310
        '
        Me.Button310.Location = New System.Drawing.Point(750, 13)
        Me.Button310.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64192)
        Me.Button310.Size = New System.Drawing.Size(65, 23)
        Me.Button310.TabIndex = 11
        Me.Button310.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53218)
        Me.Button310.UseVisualStyleBackColor = True
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Location = New System.Drawing.Point(113, 18)
        Me.Label317.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64214)
        Me.Label317.Size = New System.Drawing.Size(41, 12)
        Me.Label317.TabIndex = 63
        Me.Label317.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53250)
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Location = New System.Drawing.Point(7, 18)
        Me.Label318.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64234)
        Me.Label318.Size = New System.Drawing.Size(53, 12)
        Me.Label318.TabIndex = 58
        Me.Label318.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53280)
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Location = New System.Drawing.Point(267, 18)
        Me.Label319.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64254)
        Me.Label319.Size = New System.Drawing.Size(77, 12)
        Me.Label319.TabIndex = 59
        Me.Label319.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53312)
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Location = New System.Drawing.Point(456, 18)
        Me.Label320.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64274)
        Me.Label320.Size = New System.Drawing.Size(17, 12)
        Me.Label320.TabIndex = 60
        Me.Label320.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53348)
        '
        'NumericUpDown155
        '
        Me.NumericUpDown155.Location = New System.Drawing.Point(418, 14)
        Me.NumericUpDown155.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown155.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown155.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64294)
        Me.NumericUpDown155.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown155.TabIndex = 57
        Me.NumericUpDown155.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown156
        '
        Me.NumericUpDown156.Location = New System.Drawing.Point(344, 14)
        Me.NumericUpDown156.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
        Me.NumericUpDown156.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown156.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64330)
        Me.NumericUpDown156.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown156.TabIndex = 56
        Me.NumericUpDown156.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Location = New System.Drawing.Point(192, 18)
        Me.Label321.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64366)
        Me.Label321.Size = New System.Drawing.Size(17, 12)
        Me.Label321.TabIndex = 55
        Me.Label321.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53442)
        '
        'NumericUpDown157
        '
        Me.NumericUpDown157.Location = New System.Drawing.Point(209, 14)
        Me.NumericUpDown157.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64386)
        Me.NumericUpDown157.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown157.TabIndex = 54
        Me.NumericUpDown157.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown158
        '
        Me.NumericUpDown158.Location = New System.Drawing.Point(154, 14)
        Me.NumericUpDown158.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64422)
        Me.NumericUpDown158.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown158.TabIndex = 53
        Me.NumericUpDown158.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown159
        '
        Me.NumericUpDown159.Location = New System.Drawing.Point(60, 14)
        Me.NumericUpDown159.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.NumericUpDown159.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown159.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64458)
        Me.NumericUpDown159.Size = New System.Drawing.Size(47, 21)
        Me.NumericUpDown159.TabIndex = 52
        Me.NumericUpDown159.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox77
        '
        Me.GroupBox77.Controls.Add(Me.TextBox125)
        Me.GroupBox77.Location = New System.Drawing.Point(423, 369)
        Me.GroupBox77.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64494)
        Me.GroupBox77.Size = New System.Drawing.Size(403, 119)
        Me.GroupBox77.TabIndex = 43
        Me.GroupBox77.TabStop = False
        Me.GroupBox77.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52066)
        '
        'TextBox125
        '
        Me.TextBox125.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox125.Location = New System.Drawing.Point(3, 17)
        Me.TextBox125.Multiline = True
        Me.TextBox125.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64518)
        Me.TextBox125.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox125.Size = New System.Drawing.Size(397, 99)
        Me.TextBox125.TabIndex = 0
        '
        'GroupBox80
        '
        Me.GroupBox80.Controls.Add(Me.TabControl11)
        Me.GroupBox80.Location = New System.Drawing.Point(5, 55)
        Me.GroupBox80.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64542)
        Me.GroupBox80.Size = New System.Drawing.Size(412, 404)
        Me.GroupBox80.TabIndex = 35
        Me.GroupBox80.TabStop = False
        Me.GroupBox80.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52972)
        '
        'TabControl11
        '
        Me.TabControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl11.Location = New System.Drawing.Point(3, 17)
        Me.TabControl11.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64566)
        Me.TabControl11.SelectedIndex = 0
        Me.TabControl11.Size = New System.Drawing.Size(406, 384)
        Me.TabControl11.TabIndex = 0
        '
        'Button410
        '
        Me.Button410.Location = New System.Drawing.Point(82, 463)
        Me.Button410.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64594)
        Me.Button410.Size = New System.Drawing.Size(86, 23)
        Me.Button410.TabIndex = 53
        Me.Button410.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55028)
        Me.Button410.UseVisualStyleBackColor = True
        '
        'TabPage25
        '
        Me.TabPage25.Controls.Add(Me.Button239)
        Me.TabPage25.Controls.Add(Me.ComboBox64)
        Me.TabPage25.Controls.Add(Me.Button240)
        Me.TabPage25.Controls.Add(Me.Button241)
        Me.TabPage25.Controls.Add(Me.Button242)
        Me.TabPage25.Controls.Add(Me.Button311)
        Me.TabPage25.Controls.Add(Me.GroupBox82)
        Me.TabPage25.Controls.Add(Me.GroupBox120)
        Me.TabPage25.Controls.Add(Me.GroupBox81)
        Me.TabPage25.Controls.Add(Me.GroupBox83)
        Me.TabPage25.Controls.Add(Me.GroupBox84)
        Me.TabPage25.Controls.Add(Me.Button411)
        Me.TabPage25.Location = New System.Drawing.Point(4, 49)
        Me.TabPage25.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64616)
        Me.TabPage25.Size = New System.Drawing.Size(830, 492)
        Me.TabPage25.TabIndex = 11
        Me.TabPage25.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(2398)
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'Button239
        '
        Me.Button239.Location = New System.Drawing.Point(167, 462)
        Me.Button239.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64638)
        Me.Button239.Size = New System.Drawing.Size(22, 23)
        Me.Button239.TabIndex = 62
        Me.Button239.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51890)
        Me.Button239.UseVisualStyleBackColor = True
        '
        'ComboBox64
        '
        Me.ComboBox64.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox64.FormattingEnabled = True
        Me.ComboBox64.Items.AddRange(New Object() {vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51896), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51908), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51920)})
        Me.ComboBox64.Location = New System.Drawing.Point(247, 463)
        Me.ComboBox64.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64660)
        Me.ComboBox64.Size = New System.Drawing.Size(78, 20)
        Me.ComboBox64.TabIndex = 61
        '
        'Button240
        '
        Me.Button240.Location = New System.Drawing.Point(325, 462)
        Me.Button240.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64684)
        Me.Button240.Size = New System.Drawing.Size(86, 23)
        Me.Button240.TabIndex = 60
        Me.Button240.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51980)
        Me.Button240.UseVisualStyleBackColor = True
        '
        'Button241
        '
        Me.Button241.Location = New System.Drawing.Point(43, 462)
        Me.Button241.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64706)
        Me.Button241.Size = New System.Drawing.Size(38, 23)
        Me.Button241.TabIndex = 59
        Me.Button241.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(15160)
        Me.Button241.UseVisualStyleBackColor = True
        '
        'Button242
        '
        Me.Button242.Location = New System.Drawing.Point(5, 462)
        Me.Button242.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64728)
        Me.Button242.Size = New System.Drawing.Size(38, 23)
        Me.Button242.TabIndex = 58
        Me.Button242.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(15132)
        Me.Button242.UseVisualStyleBackColor = True
        '
        'Button311
        '
        Me.Button311.Location = New System.Drawing.Point(189, 462)
        Me.Button311.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64750)
        Me.Button311.Size = New System.Drawing.Size(58, 23)
        Me.Button311.TabIndex = 57
        Me.Button311.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52124)
        Me.Button311.UseVisualStyleBackColor = True
        '
        'GroupBox82
        '
        Me.GroupBox82.Controls.Add(Me.Label325)
        Me.GroupBox82.Controls.Add(Me.NumericUpDown162)
        Me.GroupBox82.Controls.Add(Me.NumericUpDown163)
        Me.GroupBox82.Controls.Add(Me.Label326)
        Me.GroupBox82.Controls.Add(Me.Label327)
        Me.GroupBox82.Controls.Add(Me.Button314)
        Me.GroupBox82.Controls.Add(Me.CheckBox160)
        Me.GroupBox82.Controls.Add(Me.Label463)
        Me.GroupBox82.Controls.Add(Me.NumericUpDown263)
        Me.GroupBox82.Controls.Add(Me.NumericUpDown264)
        Me.GroupBox82.Controls.Add(Me.Label464)
        Me.GroupBox82.Controls.Add(Me.Label465)
        Me.GroupBox82.Location = New System.Drawing.Point(423, 55)
        Me.GroupBox82.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64772)
        Me.GroupBox82.Size = New System.Drawing.Size(403, 53)
        Me.GroupBox82.TabIndex = 55
        Me.GroupBox82.TabStop = False
        Me.GroupBox82.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52580)
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Location = New System.Drawing.Point(243, 25)
        Me.Label325.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64796)
        Me.Label325.Size = New System.Drawing.Size(17, 12)
        Me.Label325.TabIndex = 27
        Me.Label325.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52612)
        '
        'NumericUpDown162
        '
        Me.NumericUpDown162.Location = New System.Drawing.Point(214, 21)
        Me.NumericUpDown162.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown162.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown162.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64816)
        Me.NumericUpDown162.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown162.TabIndex = 26
        Me.NumericUpDown162.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown163
        '
        Me.NumericUpDown163.Location = New System.Drawing.Point(174, 21)
        Me.NumericUpDown163.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown163.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown163.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64852)
        Me.NumericUpDown163.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown163.TabIndex = 25
        Me.NumericUpDown163.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Location = New System.Drawing.Point(203, 25)
        Me.Label326.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64888)
        Me.Label326.Size = New System.Drawing.Size(11, 12)
        Me.Label326.TabIndex = 24
        Me.Label326.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Location = New System.Drawing.Point(145, 25)
        Me.Label327.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64908)
        Me.Label327.Size = New System.Drawing.Size(29, 12)
        Me.Label327.TabIndex = 23
        Me.Label327.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52730)
        '
        'Button314
        '
        Me.Button314.Location = New System.Drawing.Point(332, 20)
        Me.Button314.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64928)
        Me.Button314.Size = New System.Drawing.Size(65, 23)
        Me.Button314.TabIndex = 20
        Me.Button314.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52760)
        Me.Button314.UseVisualStyleBackColor = True
        '
        'CheckBox160
        '
        Me.CheckBox160.AutoSize = True
        Me.CheckBox160.Location = New System.Drawing.Point(260, 23)
        Me.CheckBox160.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64950)
        Me.CheckBox160.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox160.TabIndex = 22
        Me.CheckBox160.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49350)
        Me.CheckBox160.UseVisualStyleBackColor = True
        '
        'Label463
        '
        Me.Label463.AutoSize = True
        Me.Label463.Location = New System.Drawing.Point(104, 25)
        Me.Label463.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64976)
        Me.Label463.Size = New System.Drawing.Size(41, 12)
        Me.Label463.TabIndex = 16
        Me.Label463.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52818)
        '
        'NumericUpDown263
        '
        Me.NumericUpDown263.Location = New System.Drawing.Point(75, 21)
        Me.NumericUpDown263.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown263.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown263.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(64996)
        Me.NumericUpDown263.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown263.TabIndex = 15
        Me.NumericUpDown263.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown264
        '
        Me.NumericUpDown264.Location = New System.Drawing.Point(35, 21)
        Me.NumericUpDown264.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown264.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown264.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(65032)
        Me.NumericUpDown264.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown264.TabIndex = 14
    End Sub
End Class
