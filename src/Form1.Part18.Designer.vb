Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label63.Location = New System.Drawing.Point(229, 33)
        Me.Label63.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19256)
        Me.Label63.Size = New System.Drawing.Size(17, 12)
        Me.Label63.TabIndex = 41
        Me.Label63.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11786)
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label85.Location = New System.Drawing.Point(102, 183)
        Me.Label85.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19274)
        Me.Label85.Size = New System.Drawing.Size(11, 12)
        Me.Label85.TabIndex = 35
        Me.Label85.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown28.Location = New System.Drawing.Point(113, 179)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown28.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19292)
        Me.NumericUpDown28.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown28.TabIndex = 34
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown29.Location = New System.Drawing.Point(59, 179)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown29.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19326)
        Me.NumericUpDown29.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown29.TabIndex = 33
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox28.Location = New System.Drawing.Point(157, 29)
        Me.TextBox28.Multiline = True
        Me.TextBox28.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19360)
        Me.TextBox28.Size = New System.Drawing.Size(72, 21)
        Me.TextBox28.TabIndex = 28
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(128, 33)
        Me.Label86.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19382)
        Me.Label86.Size = New System.Drawing.Size(29, 12)
        Me.Label86.TabIndex = 27
        Me.Label86.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(6030)
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(6, 183)
        Me.Label84.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19400)
        Me.Label84.Size = New System.Drawing.Size(53, 12)
        Me.Label84.TabIndex = 26
        Me.Label84.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1032)
        '
        'Button35
        '
        Me.Button35.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button35.Location = New System.Drawing.Point(300, 123)
        Me.Button35.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19418)
        Me.Button35.Size = New System.Drawing.Size(50, 20)
        Me.Button35.TabIndex = 12
        Me.Button35.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11486)
        Me.Button35.UseVisualStyleBackColor = True
        '
        'dgv多组不定位匹配1
        '
        Me.dgv多组不定位匹配1.AllowUserToAddRows = False
        Me.dgv多组不定位匹配1.AllowUserToDeleteRows = False
        Me.dgv多组不定位匹配1.AllowUserToResizeColumns = False
        Me.dgv多组不定位匹配1.AllowUserToResizeRows = False
        Me.dgv多组不定位匹配1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组不定位匹配1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv多组不定位匹配1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组不定位匹配1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column4})
        Me.dgv多组不定位匹配1.EnableHeadersVisualStyles = False
        Me.dgv多组不定位匹配1.Location = New System.Drawing.Point(6, 63)
        Me.dgv多组不定位匹配1.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19438)
        Me.dgv多组不定位匹配1.RowHeadersVisible = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组不定位匹配1.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgv多组不定位匹配1.RowTemplate.Height = 18
        Me.dgv多组不定位匹配1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组不定位匹配1.Size = New System.Drawing.Size(287, 110)
        Me.dgv多组不定位匹配1.TabIndex = 11
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 140.3509!
        Me.Column1.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(6030)
        Me.Column1.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19464)
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.FillWeight = 82.46239!
        Me.Column2.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11932)
        Me.Column2.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19482)
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column4
        '
        Me.Column4.FillWeight = 84.28545!
        Me.Column4.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146)
        Me.Column4.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19500)
        Me.Column4.Width = 50
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(300, 103)
        Me.Button36.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19518)
        Me.Button36.Size = New System.Drawing.Size(50, 20)
        Me.Button36.TabIndex = 3
        Me.Button36.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11516)
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(300, 83)
        Me.Button37.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19538)
        Me.Button37.Size = New System.Drawing.Size(50, 20)
        Me.Button37.TabIndex = 2
        Me.Button37.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11546)
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(300, 63)
        Me.Button38.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19558)
        Me.Button38.Size = New System.Drawing.Size(50, 20)
        Me.Button38.TabIndex = 1
        Me.Button38.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11576)
        Me.Button38.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.GroupBox44)
        Me.TabPage12.Controls.Add(Me.GroupBox43)
        Me.TabPage12.Controls.Add(Me.GroupBox42)
        Me.TabPage12.Controls.Add(Me.GroupBox41)
        Me.TabPage12.Controls.Add(Me.GroupBox31)
        Me.TabPage12.Location = New System.Drawing.Point(4, 49)
        Me.TabPage12.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19578)
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(844, 551)
        Me.TabPage12.TabIndex = 6
        Me.TabPage12.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19600)
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.Button430)
        Me.GroupBox44.Controls.Add(Me.Button189)
        Me.GroupBox44.Controls.Add(Me.Button168)
        Me.GroupBox44.Controls.Add(Me.CheckBox96)
        Me.GroupBox44.Controls.Add(Me.CheckBox97)
        Me.GroupBox44.Controls.Add(Me.CheckBox98)
        Me.GroupBox44.Controls.Add(Me.Label172)
        Me.GroupBox44.Controls.Add(Me.NumericUpDown48)
        Me.GroupBox44.Controls.Add(Me.NumericUpDown49)
        Me.GroupBox44.Controls.Add(Me.Label173)
        Me.GroupBox44.Controls.Add(Me.ComboBox40)
        Me.GroupBox44.Controls.Add(Me.Label174)
        Me.GroupBox44.Controls.Add(Me.Label175)
        Me.GroupBox44.Controls.Add(Me.NumericUpDown50)
        Me.GroupBox44.Controls.Add(Me.NumericUpDown51)
        Me.GroupBox44.Controls.Add(Me.TextBox93)
        Me.GroupBox44.Controls.Add(Me.Label176)
        Me.GroupBox44.Controls.Add(Me.Label177)
        Me.GroupBox44.Controls.Add(Me.Button140)
        Me.GroupBox44.Controls.Add(Me.dgv多组两码合差进位)
        Me.GroupBox44.Controls.Add(Me.Button141)
        Me.GroupBox44.Controls.Add(Me.Button142)
        Me.GroupBox44.Controls.Add(Me.Button143)
        Me.GroupBox44.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox44.Location = New System.Drawing.Point(396, 302)
        Me.GroupBox44.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19612)
        Me.GroupBox44.Size = New System.Drawing.Size(367, 229)
        Me.GroupBox44.TabIndex = 55
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19636)
        '
        'Button430
        '
        Me.Button430.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button430.Location = New System.Drawing.Point(300, 143)
        Me.Button430.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19722)
        Me.Button430.Size = New System.Drawing.Size(64, 20)
        Me.Button430.TabIndex = 95
        Me.Button430.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11282)
        Me.Button430.UseVisualStyleBackColor = True
        '
        'Button189
        '
        Me.Button189.Location = New System.Drawing.Point(238, 174)
        Me.Button189.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19744)
        Me.Button189.Size = New System.Drawing.Size(41, 25)
        Me.Button189.TabIndex = 94
        Me.Button189.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11316)
        Me.Button189.UseVisualStyleBackColor = True
        '
        'Button168
        '
        Me.Button168.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button168.Location = New System.Drawing.Point(285, 174)
        Me.Button168.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19766)
        Me.Button168.Size = New System.Drawing.Size(65, 25)
        Me.Button168.TabIndex = 93
        Me.Button168.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11344)
        Me.Button168.UseVisualStyleBackColor = True
        '
        'CheckBox96
        '
        Me.CheckBox96.AutoSize = True
        Me.CheckBox96.Location = New System.Drawing.Point(258, 204)
        Me.CheckBox96.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19788)
        Me.CheckBox96.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox96.TabIndex = 49
        Me.CheckBox96.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11610)
        Me.CheckBox96.UseVisualStyleBackColor = True
        '
        'CheckBox97
        '
        Me.CheckBox97.AutoSize = True
        Me.CheckBox97.Location = New System.Drawing.Point(162, 204)
        Me.CheckBox97.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19812)
        Me.CheckBox97.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox97.TabIndex = 48
        Me.CheckBox97.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(11644)
        Me.CheckBox97.UseVisualStyleBackColor = True
        '
        'CheckBox98
        '
        Me.CheckBox98.AutoSize = True
        Me.CheckBox98.Location = New System.Drawing.Point(210, 204)
        Me.CheckBox98.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19836)
        Me.CheckBox98.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox98.TabIndex = 47
        Me.CheckBox98.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146)
        Me.CheckBox98.UseVisualStyleBackColor = True
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label172.Location = New System.Drawing.Point(102, 206)
        Me.Label172.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19860)
        Me.Label172.Size = New System.Drawing.Size(11, 12)
        Me.Label172.TabIndex = 46
        Me.Label172.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
        '
        'NumericUpDown48
        '
        Me.NumericUpDown48.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown48.Location = New System.Drawing.Point(113, 202)
        Me.NumericUpDown48.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown48.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19880)
        Me.NumericUpDown48.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown48.TabIndex = 45
        '
        'NumericUpDown49
        '
        Me.NumericUpDown49.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown49.Location = New System.Drawing.Point(59, 202)
        Me.NumericUpDown49.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown49.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19914)
        Me.NumericUpDown49.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown49.TabIndex = 44
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(6, 206)
        Me.Label173.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(19948)
        Me.Label173.Size = New System.Drawing.Size(53, 12)
        Me.Label173.TabIndex = 43
        Me.Label173.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(16538)
        '
        'ComboBox40
        '
        Me.ComboBox40.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox40.FormattingEnabled = True
    End Sub
End Class
