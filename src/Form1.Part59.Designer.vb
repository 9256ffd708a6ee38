Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart59()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'DataGridView20
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView20.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView20.EnableHeadersVisualStyles = False
        Me.DataGridView20.Location = New System.Drawing.Point(6, 63)
        Me.DataGridView20.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(90910)
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView20.RowHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridView20.RowHeadersVisible = False
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView20.RowsDefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView20.RowTemplate.Height = 18
        Me.DataGridView20.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView20.Size = New System.Drawing.Size(326, 125)
        Me.DataGridView20.TabIndex = 11
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn100.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(90942)
        Me.DataGridViewTextBoxColumn100.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(90960)
        Me.DataGridViewTextBoxColumn100.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn101.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn101.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11932)
        Me.DataGridViewTextBoxColumn101.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91020)
        Me.DataGridViewTextBoxColumn101.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn101.Width = 59
        '
        'DataGridViewCheckBoxColumn43
        '
        Me.DataGridViewCheckBoxColumn43.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn43.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn43.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146)
        Me.DataGridViewCheckBoxColumn43.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91080)
        Me.DataGridViewCheckBoxColumn43.Width = 35
        '
        'Button504
        '
        Me.Button504.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button504.Location = New System.Drawing.Point(338, 103)
        Me.Button504.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91140)
        Me.Button504.Size = New System.Drawing.Size(50, 20)
        Me.Button504.TabIndex = 3
        Me.Button504.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11516)
        Me.Button504.UseVisualStyleBackColor = True
        '
        'Button505
        '
        Me.Button505.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button505.Location = New System.Drawing.Point(338, 83)
        Me.Button505.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91162)
        Me.Button505.Size = New System.Drawing.Size(50, 20)
        Me.Button505.TabIndex = 2
        Me.Button505.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11546)
        Me.Button505.UseVisualStyleBackColor = True
        '
        'Button506
        '
        Me.Button506.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button506.Location = New System.Drawing.Point(338, 63)
        Me.Button506.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91184)
        Me.Button506.Size = New System.Drawing.Size(50, 20)
        Me.Button506.TabIndex = 1
        Me.Button506.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11576)
        Me.Button506.UseVisualStyleBackColor = True
        '
        'GroupBox149
        '
        Me.GroupBox149.Controls.Add(Me.Button507)
        Me.GroupBox149.Controls.Add(Me.Button508)
        Me.GroupBox149.Controls.Add(Me.Button509)
        Me.GroupBox149.Controls.Add(Me.CheckBox207)
        Me.GroupBox149.Controls.Add(Me.CheckBox208)
        Me.GroupBox149.Controls.Add(Me.ComboBox89)
        Me.GroupBox149.Controls.Add(Me.TextBox155)
        Me.GroupBox149.Controls.Add(Me.Label600)
        Me.GroupBox149.Controls.Add(Me.TextBox156)
        Me.GroupBox149.Controls.Add(Me.Label601)
        Me.GroupBox149.Controls.Add(Me.Label602)
        Me.GroupBox149.Controls.Add(Me.NumericUpDown332)
        Me.GroupBox149.Controls.Add(Me.NumericUpDown333)
        Me.GroupBox149.Controls.Add(Me.Label603)
        Me.GroupBox149.Controls.Add(Me.TextBox157)
        Me.GroupBox149.Controls.Add(Me.Label604)
        Me.GroupBox149.Controls.Add(Me.Label605)
        Me.GroupBox149.Controls.Add(Me.Button510)
        Me.GroupBox149.Controls.Add(Me.DataGridView21)
        Me.GroupBox149.Controls.Add(Me.Button511)
        Me.GroupBox149.Controls.Add(Me.Button512)
        Me.GroupBox149.Controls.Add(Me.Button513)
        Me.GroupBox149.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox149.Location = New System.Drawing.Point(16, 68)
        Me.GroupBox149.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91206)
        Me.GroupBox149.Size = New System.Drawing.Size(412, 227)
        Me.GroupBox149.TabIndex = 54
        Me.GroupBox149.TabStop = False
        Me.GroupBox149.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91232)
        '
        'Button507
        '
        Me.Button507.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button507.Location = New System.Drawing.Point(338, 143)
        Me.Button507.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91316)
        Me.Button507.Size = New System.Drawing.Size(64, 20)
        Me.Button507.TabIndex = 95
        Me.Button507.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11282)
        Me.Button507.UseVisualStyleBackColor = True
        '
        'Button508
        '
        Me.Button508.Location = New System.Drawing.Point(273, 196)
        Me.Button508.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91338)
        Me.Button508.Size = New System.Drawing.Size(41, 25)
        Me.Button508.TabIndex = 94
        Me.Button508.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11316)
        Me.Button508.UseVisualStyleBackColor = True
        '
        'Button509
        '
        Me.Button509.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button509.Location = New System.Drawing.Point(338, 196)
        Me.Button509.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91360)
        Me.Button509.Size = New System.Drawing.Size(65, 25)
        Me.Button509.TabIndex = 93
        Me.Button509.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11344)
        Me.Button509.UseVisualStyleBackColor = True
        '
        'CheckBox207
        '
        Me.CheckBox207.AutoSize = True
        Me.CheckBox207.Location = New System.Drawing.Point(6, 201)
        Me.CheckBox207.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91382)
        Me.CheckBox207.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox207.TabIndex = 51
        Me.CheckBox207.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11644)
        Me.CheckBox207.UseVisualStyleBackColor = True
        '
        'CheckBox208
        '
        Me.CheckBox208.AutoSize = True
        Me.CheckBox208.Location = New System.Drawing.Point(54, 201)
        Me.CheckBox208.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91408)
        Me.CheckBox208.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox208.TabIndex = 50
        Me.CheckBox208.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146)
        Me.CheckBox208.UseVisualStyleBackColor = True
        '
        'ComboBox89
        '
        Me.ComboBox89.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox89.FormattingEnabled = True
        Me.ComboBox89.Items.AddRange(New Object() {vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3658), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3664), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3670), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3676), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11678), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11686), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11694), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3734), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3742), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3822), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11702), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11712), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11722), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11732)})
        Me.ComboBox89.Location = New System.Drawing.Point(281, 28)
        Me.ComboBox89.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91434)
        Me.ComboBox89.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox89.TabIndex = 40
        '
        'TextBox155
        '
        Me.TextBox155.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox155.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox155.Location = New System.Drawing.Point(196, 28)
        Me.TextBox155.Multiline = True
        Me.TextBox155.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91458)
        Me.TextBox155.Size = New System.Drawing.Size(68, 21)
        Me.TextBox155.TabIndex = 6
        '
        'Label600
        '
        Me.Label600.AutoSize = True
        Me.Label600.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label600.Location = New System.Drawing.Point(179, 32)
        Me.Label600.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91482)
        Me.Label600.Size = New System.Drawing.Size(17, 12)
        Me.Label600.TabIndex = 38
        Me.Label600.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(39372)
        '
        'TextBox156
        '
        Me.TextBox156.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox156.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox156.Location = New System.Drawing.Point(111, 28)
        Me.TextBox156.Multiline = True
        Me.TextBox156.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91502)
        Me.TextBox156.Size = New System.Drawing.Size(68, 21)
        Me.TextBox156.TabIndex = 5
        '
        'Label601
        '
        Me.Label601.AutoSize = True
        Me.Label601.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label601.Location = New System.Drawing.Point(94, 32)
        Me.Label601.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91526)
        Me.Label601.Size = New System.Drawing.Size(17, 12)
        Me.Label601.TabIndex = 36
        Me.Label601.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(39418)
        '
        'Label602
        '
        Me.Label602.AutoSize = True
        Me.Label602.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label602.Location = New System.Drawing.Point(174, 203)
        Me.Label602.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91546)
        Me.Label602.Size = New System.Drawing.Size(11, 12)
        Me.Label602.TabIndex = 35
        Me.Label602.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'NumericUpDown332
        '
        Me.NumericUpDown332.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown332.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown332.Location = New System.Drawing.Point(185, 199)
        Me.NumericUpDown332.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown332.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91566)
        Me.NumericUpDown332.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown332.TabIndex = 34
        '
        'NumericUpDown333
        '
        Me.NumericUpDown333.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown333.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown333.Location = New System.Drawing.Point(131, 199)
        Me.NumericUpDown333.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown333.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91602)
        Me.NumericUpDown333.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown333.TabIndex = 33
        '
        'Label603
        '
        Me.Label603.AutoSize = True
        Me.Label603.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label603.Location = New System.Drawing.Point(264, 32)
        Me.Label603.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91638)
        Me.Label603.Size = New System.Drawing.Size(17, 12)
        Me.Label603.TabIndex = 29
        Me.Label603.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11786)
        '
        'TextBox157
        '
        Me.TextBox157.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox157.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox157.Location = New System.Drawing.Point(26, 28)
        Me.TextBox157.Multiline = True
        Me.TextBox157.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91658)
        Me.TextBox157.Size = New System.Drawing.Size(68, 21)
        Me.TextBox157.TabIndex = 4
        '
        'Label604
        '
        Me.Label604.AutoSize = True
        Me.Label604.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label604.Location = New System.Drawing.Point(9, 32)
        Me.Label604.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91682)
        Me.Label604.Size = New System.Drawing.Size(17, 12)
        Me.Label604.TabIndex = 27
        Me.Label604.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(39486)
        '
        'Label605
        '
        Me.Label605.AutoSize = True
        Me.Label605.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label605.Location = New System.Drawing.Point(102, 203)
        Me.Label605.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91702)
        Me.Label605.Size = New System.Drawing.Size(29, 12)
        Me.Label605.TabIndex = 26
        Me.Label605.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146)
        '
        'Button510
        '
        Me.Button510.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button510.Location = New System.Drawing.Point(338, 123)
        Me.Button510.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91722)
        Me.Button510.Size = New System.Drawing.Size(50, 20)
        Me.Button510.TabIndex = 12
        Me.Button510.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11486)
        Me.Button510.UseVisualStyleBackColor = True
        '
        'DataGridView21
        '
        Me.DataGridView21.AllowUserToAddRows = False
        Me.DataGridView21.AllowUserToDeleteRows = False
        Me.DataGridView21.AllowUserToResizeColumns = False
        Me.DataGridView21.AllowUserToResizeRows = False
        Me.DataGridView21.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView21.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView21.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridView21.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView21.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewCheckBoxColumn44})
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle25.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView21.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridView21.EnableHeadersVisualStyles = False
        Me.DataGridView21.Location = New System.Drawing.Point(6, 63)
        Me.DataGridView21.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91744)
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView21.RowHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridView21.RowHeadersVisible = False
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.Color.Blue
        Me.DataGridView21.RowsDefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridView21.RowTemplate.Height = 18
        Me.DataGridView21.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView21.Size = New System.Drawing.Size(326, 125)
        Me.DataGridView21.TabIndex = 11
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn102.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91776)
        Me.DataGridViewTextBoxColumn102.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91794)
        Me.DataGridViewTextBoxColumn102.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn103.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn103.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11932)
        Me.DataGridViewTextBoxColumn103.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91854)
        Me.DataGridViewTextBoxColumn103.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn103.Width = 59
        '
        'DataGridViewCheckBoxColumn44
        '
        Me.DataGridViewCheckBoxColumn44.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn44.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn44.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146)
        Me.DataGridViewCheckBoxColumn44.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91914)
        Me.DataGridViewCheckBoxColumn44.Width = 35
        '
        'Button511
        '
        Me.Button511.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button511.Location = New System.Drawing.Point(338, 103)
        Me.Button511.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91974)
        Me.Button511.Size = New System.Drawing.Size(50, 20)
        Me.Button511.TabIndex = 3
        Me.Button511.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11516)
        Me.Button511.UseVisualStyleBackColor = True
        '
        'Button512
        '
        Me.Button512.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button512.Location = New System.Drawing.Point(338, 83)
        Me.Button512.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(91996)
        Me.Button512.Size = New System.Drawing.Size(50, 20)
        Me.Button512.TabIndex = 2
        Me.Button512.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11546)
        Me.Button512.UseVisualStyleBackColor = True
        '
        'Button513
        '
        Me.Button513.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button513.Location = New System.Drawing.Point(338, 63)
        Me.Button513.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(92018)
        Me.Button513.Size = New System.Drawing.Size(50, 20)
        Me.Button513.TabIndex = 1
        Me.Button513.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11576)
        Me.Button513.UseVisualStyleBackColor = True
        '
        'TabPage37
        '
        Me.TabPage37.Controls.Add(Me.GroupBox152)
        Me.TabPage37.Controls.Add(Me.GroupBox155)
        Me.TabPage37.Controls.Add(Me.GroupBox156)
        Me.TabPage37.Controls.Add(Me.GroupBox153)
        Me.TabPage37.Controls.Add(Me.GroupBox154)
        Me.TabPage37.Location = New System.Drawing.Point(4, 49)
        Me.TabPage37.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(92040)
        Me.TabPage37.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage37.Size = New System.Drawing.Size(844, 551)
        Me.TabPage37.TabIndex = 21
        Me.TabPage37.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(92062)
        Me.TabPage37.UseVisualStyleBackColor = True
        '
        'GroupBox152
        '
        Me.GroupBox152.Controls.Add(Me.Button528)
        Me.GroupBox152.Controls.Add(Me.Button529)
        Me.GroupBox152.Controls.Add(Me.Button530)
        Me.GroupBox152.Controls.Add(Me.CheckBox213)
        Me.GroupBox152.Controls.Add(Me.CheckBox214)
        Me.GroupBox152.Controls.Add(Me.CheckBox215)
        Me.GroupBox152.Controls.Add(Me.Label618)
        Me.GroupBox152.Controls.Add(Me.NumericUpDown338)
        Me.GroupBox152.Controls.Add(Me.NumericUpDown339)
        Me.GroupBox152.Controls.Add(Me.Label619)
        Me.GroupBox152.Controls.Add(Me.ComboBox92)
        Me.GroupBox152.Controls.Add(Me.Label620)
        Me.GroupBox152.Controls.Add(Me.Label621)
        Me.GroupBox152.Controls.Add(Me.NumericUpDown340)
        Me.GroupBox152.Controls.Add(Me.NumericUpDown341)
        Me.GroupBox152.Controls.Add(Me.TextBox164)
        Me.GroupBox152.Controls.Add(Me.Label622)
        Me.GroupBox152.Controls.Add(Me.Label623)
        Me.GroupBox152.Controls.Add(Me.Button531)
        Me.GroupBox152.Controls.Add(Me.DataGridView24)
        Me.GroupBox152.Controls.Add(Me.Button532)
        Me.GroupBox152.Controls.Add(Me.Button533)
        Me.GroupBox152.Controls.Add(Me.Button534)
        Me.GroupBox152.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox152.Location = New System.Drawing.Point(428, 68)
        Me.GroupBox152.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(92082)
        Me.GroupBox152.Size = New System.Drawing.Size(412, 228)
        Me.GroupBox152.TabIndex = 61
        Me.GroupBox152.TabStop = False
        Me.GroupBox152.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(92108)
        '
        'Button528
        '
        Me.Button528.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button528.Location = New System.Drawing.Point(339, 143)
        Me.Button528.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(92184)
        Me.Button528.Size = New System.Drawing.Size(64, 20)
        Me.Button528.TabIndex = 95
        Me.Button528.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11282)
        Me.Button528.UseVisualStyleBackColor = True
        '
        'Button529
        '
        Me.Button529.Location = New System.Drawing.Point(238, 176)
        Me.Button529.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(92206)
        Me.Button529.Size = New System.Drawing.Size(41, 25)
        Me.Button529.TabIndex = 94
        Me.Button529.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11316)
        Me.Button529.UseVisualStyleBackColor = True
        '
        'Button530
        '
        Me.Button530.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button530.Location = New System.Drawing.Point(285, 176)
        Me.Button530.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(92228)
        Me.Button530.Size = New System.Drawing.Size(65, 25)
        Me.Button530.TabIndex = 93
        Me.Button530.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11344)
        Me.Button530.UseVisualStyleBackColor = True
        '
        'CheckBox213
        '
        Me.CheckBox213.AutoSize = True
        Me.CheckBox213.Location = New System.Drawing.Point(258, 205)
        Me.CheckBox213.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(92250)
        Me.CheckBox213.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox213.TabIndex = 49
        Me.CheckBox213.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11610)
        Me.CheckBox213.UseVisualStyleBackColor = True
        '
        'CheckBox214
        '
        Me.CheckBox214.AutoSize = True
        Me.CheckBox214.Location = New System.Drawing.Point(162, 205)
        Me.CheckBox214.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(92276)
        Me.CheckBox214.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox214.TabIndex = 48
        Me.CheckBox214.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11644)
        Me.CheckBox214.UseVisualStyleBackColor = True
        '
        'CheckBox215
        '
        Me.CheckBox215.AutoSize = True
        Me.CheckBox215.Location = New System.Drawing.Point(210, 205)
        Me.CheckBox215.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(92302)
        Me.CheckBox215.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox215.TabIndex = 47
        Me.CheckBox215.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146)
        Me.CheckBox215.UseVisualStyleBackColor = True
        '
        'Label618
        '
        Me.Label618.AutoSize = True
        Me.Label618.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label618.Location = New System.Drawing.Point(102, 207)
        Me.Label618.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(92328)
        Me.Label618.Size = New System.Drawing.Size(11, 12)
        Me.Label618.TabIndex = 46
        Me.Label618.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'NumericUpDown338
        '
        Me.NumericUpDown338.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown338.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown338.Location = New System.Drawing.Point(113, 203)
        Me.NumericUpDown338.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown338.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(92348)
        Me.NumericUpDown338.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown338.TabIndex = 45
        '
        'NumericUpDown339
        '
        Me.NumericUpDown339.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown339.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown339.Location = New System.Drawing.Point(59, 203)
        Me.NumericUpDown339.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown339.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(92384)
        Me.NumericUpDown339.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown339.TabIndex = 44
        '
        'Label619
        '
        Me.Label619.AutoSize = True
        Me.Label619.Location = New System.Drawing.Point(6, 207)
        Me.Label619.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(92420)
        Me.Label619.Size = New System.Drawing.Size(53, 12)
        Me.Label619.TabIndex = 43
        Me.Label619.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(16538)
        '
        'ComboBox92
        '
        Me.ComboBox92.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox92.FormattingEnabled = True
    End Sub

End Class
