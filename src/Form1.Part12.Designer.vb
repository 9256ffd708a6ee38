Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(62, 8)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(355, 21)
        Me.TextBox12.TabIndex = 1
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(3, 12)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(41, 12)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "选择码"
        '
        'Panel大数和
        '
        Me.Panel大数和.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel大数和.Controls.Add(Me.CheckBox27)
        Me.Panel大数和.Controls.Add(Me.RadioButton41)
        Me.Panel大数和.Controls.Add(Me.RadioButton42)
        Me.Panel大数和.Controls.Add(Me.TextBox14)
        Me.Panel大数和.Controls.Add(Me.Label48)
        Me.Panel大数和.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel大数和.Location = New System.Drawing.Point(16, 167)
        Me.Panel大数和.Name = "Panel大数和"
        Me.Panel大数和.Size = New System.Drawing.Size(550, 35)
        Me.Panel大数和.TabIndex = 19
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Checked = True
        Me.CheckBox27.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox27.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox27.Location = New System.Drawing.Point(487, 8)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox27.TabIndex = 12
        Me.CheckBox27.Text = "反选"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'RadioButton41
        '
        Me.RadioButton41.AutoSize = True
        Me.RadioButton41.Checked = True
        Me.RadioButton41.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton41.Location = New System.Drawing.Point(452, 8)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton41.TabIndex = 11
        Me.RadioButton41.TabStop = True
        Me.RadioButton41.Text = "是"
        Me.RadioButton41.UseVisualStyleBackColor = True
        '
        'RadioButton42
        '
        Me.RadioButton42.AutoSize = True
        Me.RadioButton42.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton42.Location = New System.Drawing.Point(417, 8)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton42.TabIndex = 10
        Me.RadioButton42.Text = "否"
        Me.RadioButton42.UseVisualStyleBackColor = True
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox14.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(62, 6)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(355, 21)
        Me.TextBox14.TabIndex = 1
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(3, 9)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(41, 12)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "排除码"
        '
        'Panel小数和
        '
        Me.Panel小数和.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel小数和.Controls.Add(Me.CheckBox26)
        Me.Panel小数和.Controls.Add(Me.RadioButton39)
        Me.Panel小数和.Controls.Add(Me.RadioButton40)
        Me.Panel小数和.Controls.Add(Me.TextBox13)
        Me.Panel小数和.Controls.Add(Me.Label47)
        Me.Panel小数和.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel小数和.Location = New System.Drawing.Point(16, 202)
        Me.Panel小数和.Name = "Panel小数和"
        Me.Panel小数和.Size = New System.Drawing.Size(550, 35)
        Me.Panel小数和.TabIndex = 20
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Checked = True
        Me.CheckBox26.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox26.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox26.Location = New System.Drawing.Point(487, 8)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox26.TabIndex = 12
        Me.CheckBox26.Text = "反选"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'RadioButton39
        '
        Me.RadioButton39.AutoSize = True
        Me.RadioButton39.Checked = True
        Me.RadioButton39.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton39.Location = New System.Drawing.Point(452, 8)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton39.TabIndex = 11
        Me.RadioButton39.TabStop = True
        Me.RadioButton39.Text = "是"
        Me.RadioButton39.UseVisualStyleBackColor = True
        '
        'RadioButton40
        '
        Me.RadioButton40.AutoSize = True
        Me.RadioButton40.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton40.Location = New System.Drawing.Point(417, 8)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton40.TabIndex = 10
        Me.RadioButton40.Text = "否"
        Me.RadioButton40.UseVisualStyleBackColor = True
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox13.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(62, 6)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(355, 21)
        Me.TextBox13.TabIndex = 1
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(3, 9)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(41, 12)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "排除码"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox8)
        Me.TabPage9.Controls.Add(Me.GroupBox52)
        Me.TabPage9.Controls.Add(Me.GroupBox35)
        Me.TabPage9.Controls.Add(Me.GroupBox34)
        Me.TabPage9.Controls.Add(Me.GroupBox30)
        Me.TabPage9.Controls.Add(Me.GroupBox13)
        Me.TabPage9.Controls.Add(Me.GroupBox24)
        Me.TabPage9.Location = New System.Drawing.Point(4, 49)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(844, 551)
        Me.TabPage9.TabIndex = 2
        Me.TabPage9.Text = "定位不定位"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Panel38)
        Me.GroupBox8.Controls.Add(Me.Panel40)
        Me.GroupBox8.Controls.Add(Me.Panel41)
        Me.GroupBox8.Location = New System.Drawing.Point(410, 62)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(384, 111)
        Me.GroupBox8.TabIndex = 57
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "位置选择"
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.RadioButton129)
        Me.Panel38.Controls.Add(Me.Label143)
        Me.Panel38.Controls.Add(Me.RadioButton130)
        Me.Panel38.Controls.Add(Me.TextBox97)
        Me.Panel38.Controls.Add(Me.CheckBox44)
        Me.Panel38.Location = New System.Drawing.Point(8, 45)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(369, 28)
        Me.Panel38.TabIndex = 57
        '
        'RadioButton129
        '
        Me.RadioButton129.AutoSize = True
        Me.RadioButton129.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton129.Location = New System.Drawing.Point(250, 7)
        Me.RadioButton129.Name = "RadioButton129"
        Me.RadioButton129.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton129.TabIndex = 18
        Me.RadioButton129.Text = "否"
        Me.RadioButton129.UseVisualStyleBackColor = True
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(7, 9)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(41, 12)
        Me.Label143.TabIndex = 16
        Me.Label143.Text = "位置码"
        '
        'RadioButton130
        '
        Me.RadioButton130.AutoSize = True
        Me.RadioButton130.Checked = True
        Me.RadioButton130.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton130.Location = New System.Drawing.Point(285, 7)
        Me.RadioButton130.Name = "RadioButton130"
        Me.RadioButton130.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton130.TabIndex = 19
        Me.RadioButton130.TabStop = True
        Me.RadioButton130.Text = "是"
        Me.RadioButton130.UseVisualStyleBackColor = True
        '
        'TextBox97
        '
        Me.TextBox97.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox97.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox97.Location = New System.Drawing.Point(48, 5)
        Me.TextBox97.Multiline = True
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(202, 21)
        Me.TextBox97.TabIndex = 17
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Checked = True
        Me.CheckBox44.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox44.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox44.Location = New System.Drawing.Point(320, 7)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox44.TabIndex = 20
        Me.CheckBox44.Text = "反选"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.RadioButton133)
        Me.Panel40.Controls.Add(Me.RadioButton134)
        Me.Panel40.Controls.Add(Me.TextBox98)
        Me.Panel40.Controls.Add(Me.CheckBox59)
        Me.Panel40.Controls.Add(Me.Label164)
        Me.Panel40.Location = New System.Drawing.Point(8, 73)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(369, 28)
        Me.Panel40.TabIndex = 58
        '
        'RadioButton133
        '
        Me.RadioButton133.AutoSize = True
        Me.RadioButton133.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton133.Location = New System.Drawing.Point(250, 6)
        Me.RadioButton133.Name = "RadioButton133"
        Me.RadioButton133.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton133.TabIndex = 23
        Me.RadioButton133.Text = "否"
        Me.RadioButton133.UseVisualStyleBackColor = True
        '
        'RadioButton134
        '
        Me.RadioButton134.AutoSize = True
        Me.RadioButton134.Checked = True
        Me.RadioButton134.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton134.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton134.Location = New System.Drawing.Point(285, 6)
        Me.RadioButton134.Name = "RadioButton134"
        Me.RadioButton134.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton134.TabIndex = 24
        Me.RadioButton134.TabStop = True
        Me.RadioButton134.Text = "是"
        Me.RadioButton134.UseVisualStyleBackColor = True
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox98.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox98.Location = New System.Drawing.Point(48, 4)
        Me.TextBox98.Multiline = True
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(202, 21)
        Me.TextBox98.TabIndex = 22
        '
        'CheckBox59
        '
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Checked = True
        Me.CheckBox59.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox59.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox59.Location = New System.Drawing.Point(320, 6)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox59.TabIndex = 25
        Me.CheckBox59.Text = "反选"
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(7, 8)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(41, 12)
        Me.Label164.TabIndex = 21
        Me.Label164.Text = "位置码"
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.RadioButton135)
        Me.Panel41.Controls.Add(Me.RadioButton136)
        Me.Panel41.Controls.Add(Me.Label183)
        Me.Panel41.Controls.Add(Me.TextBox99)
        Me.Panel41.Controls.Add(Me.CheckBox111)
        Me.Panel41.Location = New System.Drawing.Point(8, 17)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(369, 28)
        Me.Panel41.TabIndex = 57
        '
        'RadioButton135
        '
        Me.RadioButton135.AutoSize = True
        Me.RadioButton135.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton135.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton135.Location = New System.Drawing.Point(250, 9)
        Me.RadioButton135.Name = "RadioButton135"
        Me.RadioButton135.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton135.TabIndex = 13
        Me.RadioButton135.Text = "否"
        Me.RadioButton135.UseVisualStyleBackColor = True
        '
        'RadioButton136
        '
        Me.RadioButton136.AutoSize = True
        Me.RadioButton136.Checked = True
        Me.RadioButton136.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton136.Location = New System.Drawing.Point(285, 9)
        Me.RadioButton136.Name = "RadioButton136"
        Me.RadioButton136.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton136.TabIndex = 14
        Me.RadioButton136.TabStop = True
        Me.RadioButton136.Text = "是"
        Me.RadioButton136.UseVisualStyleBackColor = True
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(7, 9)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(41, 12)
        Me.Label183.TabIndex = 0
        Me.Label183.Text = "位置码"
        '
        'TextBox99
        '
        Me.TextBox99.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox99.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox99.Location = New System.Drawing.Point(48, 5)
        Me.TextBox99.Multiline = True
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(202, 21)
        Me.TextBox99.TabIndex = 2
        '
        'CheckBox111
        '
        Me.CheckBox111.AutoSize = True
        Me.CheckBox111.Checked = True
        Me.CheckBox111.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox111.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox111.Location = New System.Drawing.Point(320, 9)
        Me.CheckBox111.Name = "CheckBox111"
        Me.CheckBox111.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox111.TabIndex = 15
        Me.CheckBox111.Text = "反选"
        Me.CheckBox111.UseVisualStyleBackColor = True
        '
        'GroupBox52
        '
        Me.GroupBox52.Controls.Add(Me.Button419)
        Me.GroupBox52.Controls.Add(Me.Button179)
        Me.GroupBox52.Controls.Add(Me.Button66)
        Me.GroupBox52.Controls.Add(Me.Label115)
        Me.GroupBox52.Controls.Add(Me.NumericUpDown68)
        Me.GroupBox52.Controls.Add(Me.NumericUpDown69)
        Me.GroupBox52.Controls.Add(Me.Label116)
        Me.GroupBox52.Controls.Add(Me.Button162)
        Me.GroupBox52.Controls.Add(Me.Button163)
        Me.GroupBox52.Controls.Add(Me.Button164)
        Me.GroupBox52.Controls.Add(Me.Button165)
        Me.GroupBox52.Controls.Add(Me.CheckBox117)
        Me.GroupBox52.Controls.Add(Me.CheckBox118)
        Me.GroupBox52.Controls.Add(Me.CheckBox119)
        Me.GroupBox52.Controls.Add(Me.ComboBox55)
        Me.GroupBox52.Controls.Add(Me.Label218)
        Me.GroupBox52.Controls.Add(Me.TextBox105)
        Me.GroupBox52.Controls.Add(Me.Label220)
        Me.GroupBox52.Controls.Add(Me.dgv多组不定位两码)
        Me.GroupBox52.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox52.Location = New System.Drawing.Point(16, 181)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(388, 182)
        Me.GroupBox52.TabIndex = 49
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "多组不定位"
        '
        'Button419
        '
        Me.Button419.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button419.Location = New System.Drawing.Point(312, 129)
        Me.Button419.Name = "Button419"
        Me.Button419.Size = New System.Drawing.Size(64, 20)
        Me.Button419.TabIndex = 94
        Me.Button419.Text = "分析结果"
        Me.Button419.UseVisualStyleBackColor = True
        '
        'Button179
        '
        Me.Button179.Location = New System.Drawing.Point(250, 151)
        Me.Button179.Name = "Button179"
        Me.Button179.Size = New System.Drawing.Size(41, 25)
        Me.Button179.TabIndex = 93
        Me.Button179.Text = "保存"
        Me.Button179.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button66.Location = New System.Drawing.Point(297, 151)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(65, 25)
        Me.Button66.TabIndex = 92
        Me.Button66.Text = "计算总数"
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label115.Location = New System.Drawing.Point(174, 156)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(11, 12)
        Me.Label115.TabIndex = 91
        Me.Label115.Text = "-"
        '
        'NumericUpDown68
        '
        Me.NumericUpDown68.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown68.Location = New System.Drawing.Point(185, 152)
        Me.NumericUpDown68.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown68.Name = "NumericUpDown68"
        Me.NumericUpDown68.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown68.TabIndex = 90
        '
        'NumericUpDown69
        '
        Me.NumericUpDown69.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown69.Location = New System.Drawing.Point(131, 152)
        Me.NumericUpDown69.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown69.Name = "NumericUpDown69"
        Me.NumericUpDown69.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown69.TabIndex = 89
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label116.Location = New System.Drawing.Point(102, 156)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(29, 12)
        Me.Label116.TabIndex = 88
        Me.Label116.Text = "反选"
        '
        'Button162
        '
        Me.Button162.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button162.Location = New System.Drawing.Point(312, 109)
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(50, 20)
        Me.Button162.TabIndex = 63
        Me.Button162.Text = "+个位"
        Me.Button162.UseVisualStyleBackColor = True
        '
        'Button163
        '
        Me.Button163.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button163.Location = New System.Drawing.Point(312, 89)
        Me.Button163.Name = "Button163"
        Me.Button163.Size = New System.Drawing.Size(50, 20)
        Me.Button163.TabIndex = 62
        Me.Button163.Text = "+十位"
        Me.Button163.UseVisualStyleBackColor = True
        '
        'Button164
        '
        Me.Button164.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button164.Location = New System.Drawing.Point(312, 69)
        Me.Button164.Name = "Button164"
        Me.Button164.Size = New System.Drawing.Size(50, 20)
        Me.Button164.TabIndex = 61
        Me.Button164.Text = "+百位"
        Me.Button164.UseVisualStyleBackColor = True
        '
        'Button165
        '
        Me.Button165.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button165.Location = New System.Drawing.Point(312, 49)
        Me.Button165.Name = "Button165"
        Me.Button165.Size = New System.Drawing.Size(50, 20)
        Me.Button165.TabIndex = 60
        Me.Button165.Text = "+万位"
        Me.Button165.UseVisualStyleBackColor = True
        '
        'CheckBox117
        '
        Me.CheckBox117.AutoSize = True
        Me.CheckBox117.Location = New System.Drawing.Point(239, 25)
        Me.CheckBox117.Name = "CheckBox117"
        Me.CheckBox117.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox117.TabIndex = 49
        Me.CheckBox117.Text = "反选"
        Me.CheckBox117.UseVisualStyleBackColor = True
        '
        'CheckBox118
        '
        Me.CheckBox118.AutoSize = True
        Me.CheckBox118.Location = New System.Drawing.Point(6, 155)
        Me.CheckBox118.Name = "CheckBox118"
        Me.CheckBox118.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox118.TabIndex = 48
        Me.CheckBox118.Text = "全选"
        Me.CheckBox118.UseVisualStyleBackColor = True
        '
        'CheckBox119
        '
        Me.CheckBox119.AutoSize = True
        Me.CheckBox119.Location = New System.Drawing.Point(54, 155)
        Me.CheckBox119.Name = "CheckBox119"
        Me.CheckBox119.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox119.TabIndex = 47
        Me.CheckBox119.Text = "反选"
        Me.CheckBox119.UseVisualStyleBackColor = True
        '
        'ComboBox55
        '
        Me.ComboBox55.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox55.FormattingEnabled = True
        Me.ComboBox55.Items.AddRange(New Object() {"万位", "千位", "百位", "十位", "个位", "万千", "万百", "万十", "万个", "千百", "千十", "千个", "百十", "百个"})
        Me.ComboBox55.Location = New System.Drawing.Point(185, 23)
        Me.ComboBox55.Name = "ComboBox55"
        Me.ComboBox55.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox55.TabIndex = 42
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label218.Location = New System.Drawing.Point(168, 27)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(17, 12)
        Me.Label218.TabIndex = 41
        Me.Label218.Text = "→"
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox105.Location = New System.Drawing.Point(71, 23)
        Me.TextBox105.Multiline = True
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(97, 21)
        Me.TextBox105.TabIndex = 28
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Location = New System.Drawing.Point(6, 27)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(65, 12)
        Me.Label220.TabIndex = 27
        Me.Label220.Text = "号码汇总转"
        '
        'dgv多组不定位两码
        '
        Me.dgv多组不定位两码.AllowUserToAddRows = False
        Me.dgv多组不定位两码.AllowUserToDeleteRows = False
        Me.dgv多组不定位两码.AllowUserToResizeColumns = False
        Me.dgv多组不定位两码.AllowUserToResizeRows = False
        Me.dgv多组不定位两码.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组不定位两码.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv多组不定位两码.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组不定位两码.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn16, Me.DataGridViewCheckBoxColumn18})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组不定位两码.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv多组不定位两码.EnableHeadersVisualStyles = False
        Me.dgv多组不定位两码.Location = New System.Drawing.Point(6, 47)
        Me.dgv多组不定位两码.Name = "dgv多组不定位两码"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组不定位两码.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv多组不定位两码.RowHeadersVisible = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组不定位两码.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgv多组不定位两码.RowTemplate.Height = 18
        Me.dgv多组不定位两码.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组不定位两码.Size = New System.Drawing.Size(300, 100)
        Me.dgv多组不定位两码.TabIndex = 11
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn13.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn13.HeaderText = "号码汇总转"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn16.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn16.HeaderText = "中奖数"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn16.Width = 60
        '
        'DataGridViewCheckBoxColumn18
        '
        Me.DataGridViewCheckBoxColumn18.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn18.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn18.HeaderText = "反选"
        Me.DataGridViewCheckBoxColumn18.Name = "DataGridViewCheckBoxColumn18"
        Me.DataGridViewCheckBoxColumn18.Width = 40
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Button422)
        Me.GroupBox35.Controls.Add(Me.Button182)
        Me.GroupBox35.Controls.Add(Me.Button69)
        Me.GroupBox35.Controls.Add(Me.TextBox84)
        Me.GroupBox35.Controls.Add(Me.Label184)
        Me.GroupBox35.Controls.Add(Me.TextBox85)
        Me.GroupBox35.Controls.Add(Me.Label185)
        Me.GroupBox35.Controls.Add(Me.TextBox86)
        Me.GroupBox35.Controls.Add(Me.Label188)
        Me.GroupBox35.Controls.Add(Me.dgv多组定位两码积匹配)
        Me.GroupBox35.Controls.Add(Me.CheckBox108)
        Me.GroupBox35.Controls.Add(Me.ComboBox47)
        Me.GroupBox35.Controls.Add(Me.CheckBox107)
        Me.GroupBox35.Controls.Add(Me.Label186)
        Me.GroupBox35.Controls.Add(Me.NumericUpDown56)
        Me.GroupBox35.Controls.Add(Me.NumericUpDown57)
        Me.GroupBox35.Controls.Add(Me.Label187)
        Me.GroupBox35.Controls.Add(Me.Label189)
        Me.GroupBox35.Controls.Add(Me.Button149)
        Me.GroupBox35.Controls.Add(Me.Button150)
        Me.GroupBox35.Controls.Add(Me.Button151)
        Me.GroupBox35.Controls.Add(Me.Button152)
        Me.GroupBox35.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox35.Location = New System.Drawing.Point(410, 369)
        Me.GroupBox35.Name = "GroupBox35"
    End Sub

End Class
