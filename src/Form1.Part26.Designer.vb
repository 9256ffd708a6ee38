Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart26()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'CheckBox113
        '
        Me.CheckBox113.TabIndex = 55
        Me.CheckBox113.Text = "多个"
        Me.CheckBox113.UseVisualStyleBackColor = True
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label198.Location = New System.Drawing.Point(98, 136)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(11, 12)
        Me.Label198.TabIndex = 54
        Me.Label198.Text = "-"
        '
        'NumericUpDown36
        '
        Me.NumericUpDown36.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown36.Location = New System.Drawing.Point(109, 132)
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown36.TabIndex = 53
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown37.Location = New System.Drawing.Point(55, 132)
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown37.TabIndex = 52
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Location = New System.Drawing.Point(2, 136)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(53, 12)
        Me.Label199.TabIndex = 51
        Me.Label199.Text = "差不超过"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label200.Location = New System.Drawing.Point(98, 113)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(11, 12)
        Me.Label200.TabIndex = 50
        Me.Label200.Text = "-"
        '
        'NumericUpDown60
        '
        Me.NumericUpDown60.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown60.Location = New System.Drawing.Point(109, 109)
        Me.NumericUpDown60.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown60.Name = "NumericUpDown60"
        Me.NumericUpDown60.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown60.TabIndex = 49
        '
        'NumericUpDown61
        '
        Me.NumericUpDown61.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown61.Location = New System.Drawing.Point(55, 109)
        Me.NumericUpDown61.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown61.Name = "NumericUpDown61"
        Me.NumericUpDown61.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown61.TabIndex = 48
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(2, 113)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(53, 12)
        Me.Label201.TabIndex = 47
        Me.Label201.Text = "差不为10"
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label204.Location = New System.Drawing.Point(7, 23)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(29, 12)
        Me.Label204.TabIndex = 39
        Me.Label204.Text = "条件"
        '
        'dgv多组两码差不进位段组
        '
        Me.dgv多组两码差不进位段组.AllowUserToAddRows = False
        Me.dgv多组两码差不进位段组.AllowUserToDeleteRows = False
        Me.dgv多组两码差不进位段组.AllowUserToResizeColumns = False
        Me.dgv多组两码差不进位段组.AllowUserToResizeRows = False
        Me.dgv多组两码差不进位段组.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgv多组两码差不进位段组.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码差不进位段组.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.dgv多组两码差不进位段组.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码差不进位段组.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewCheckBoxColumn4})
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle26.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组两码差不进位段组.DefaultCellStyle = DataGridViewCellStyle26
        Me.dgv多组两码差不进位段组.EnableHeadersVisualStyles = False
        Me.dgv多组两码差不进位段组.Location = New System.Drawing.Point(7, 44)
        Me.dgv多组两码差不进位段组.Name = "dgv多组两码差不进位段组"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码差不进位段组.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.dgv多组两码差不进位段组.RowHeadersVisible = False
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组两码差不进位段组.RowsDefaultCellStyle = DataGridViewCellStyle28
        Me.dgv多组两码差不进位段组.RowTemplate.Height = 18
        Me.dgv多组两码差不进位段组.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码差不进位段组.Size = New System.Drawing.Size(285, 62)
        Me.dgv多组两码差不进位段组.TabIndex = 37
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn6.FillWeight = 213.0571!
        Me.DataGridViewTextBoxColumn6.HeaderText = "条件"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "段码"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Width = 23
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.FillWeight = 11.57919!
        Me.DataGridViewCheckBoxColumn4.HeaderText = "多个"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.Width = 35
        '
        'Button27
        '
        Me.Button27.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button27.Location = New System.Drawing.Point(298, 104)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(50, 20)
        Me.Button27.TabIndex = 12
        Me.Button27.Text = "经典截图"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button28.Location = New System.Drawing.Point(298, 84)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(50, 20)
        Me.Button28.TabIndex = 3
        Me.Button28.Text = "整数模拟"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button29.Location = New System.Drawing.Point(298, 64)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(50, 20)
        Me.Button29.TabIndex = 2
        Me.Button29.Text = "走势图"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button157
        '
        Me.Button157.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button157.Location = New System.Drawing.Point(298, 44)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(50, 20)
        Me.Button157.TabIndex = 1
        Me.Button157.Text = "测试"
        Me.Button157.UseVisualStyleBackColor = True
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.Button438)
        Me.GroupBox49.Controls.Add(Me.Button197)
        Me.GroupBox49.Controls.Add(Me.Button176)
        Me.GroupBox49.Controls.Add(Me.ComboBox1)
        Me.GroupBox49.Controls.Add(Me.Label31)
        Me.GroupBox49.Controls.Add(Me.TextBox57)
        Me.GroupBox49.Controls.Add(Me.Label64)
        Me.GroupBox49.Controls.Add(Me.TextBox65)
        Me.GroupBox49.Controls.Add(Me.Label65)
        Me.GroupBox49.Controls.Add(Me.TextBox66)
        Me.GroupBox49.Controls.Add(Me.CheckBox109)
        Me.GroupBox49.Controls.Add(Me.CheckBox110)
        Me.GroupBox49.Controls.Add(Me.Label97)
        Me.GroupBox49.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox49.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox49.Controls.Add(Me.Label99)
        Me.GroupBox49.Controls.Add(Me.Label190)
        Me.GroupBox49.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox49.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox49.Controls.Add(Me.Label191)
        Me.GroupBox49.Controls.Add(Me.Label194)
        Me.GroupBox49.Controls.Add(Me.dgv多组两码合段组)
        Me.GroupBox49.Controls.Add(Me.Button18)
        Me.GroupBox49.Controls.Add(Me.Button19)
        Me.GroupBox49.Controls.Add(Me.Button20)
        Me.GroupBox49.Controls.Add(Me.Button21)
        Me.GroupBox49.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox49.Location = New System.Drawing.Point(16, 228)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(351, 163)
        Me.GroupBox49.TabIndex = 54
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "多组两码合段"
        '
        'Button438
        '
        Me.Button438.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button438.Location = New System.Drawing.Point(279, 126)
        Me.Button438.Name = "Button438"
        Me.Button438.Size = New System.Drawing.Size(64, 20)
        Me.Button438.TabIndex = 96
        Me.Button438.Text = "添加条件"
        Me.Button438.UseVisualStyleBackColor = True
        '
        'Button197
        '
        Me.Button197.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button197.Location = New System.Drawing.Point(161, 134)
        Me.Button197.Name = "Button197"
        Me.Button197.Size = New System.Drawing.Size(46, 20)
        Me.Button197.TabIndex = 95
        Me.Button197.Text = "生成"
        Me.Button197.UseVisualStyleBackColor = True
        '
        'Button176
        '
        Me.Button176.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button176.Location = New System.Drawing.Point(211, 134)
        Me.Button176.Name = "Button176"
        Me.Button176.Size = New System.Drawing.Size(64, 20)
        Me.Button176.TabIndex = 94
        Me.Button176.Text = "添加公式"
        Me.Button176.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"+", "-", "*", "/", "%相加模10", "%相加模11", "%相加模N", "=+", "=-", "=*", "=/", "=%相加模10", "=%相加模11", "=%相加模N"})
        Me.ComboBox1.Location = New System.Drawing.Point(293, 19)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox1.TabIndex = 68
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label31.Location = New System.Drawing.Point(276, 23)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(17, 12)
        Me.Label31.TabIndex = 67
        Me.Label31.Text = "段码"
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox57.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(189, 19)
        Me.TextBox57.Multiline = True
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(63, 21)
        Me.TextBox57.TabIndex = 66
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label64.Location = New System.Drawing.Point(178, 23)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(11, 12)
        Me.Label64.TabIndex = 65
        Me.Label64.Text = "-"
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox65.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox65.Location = New System.Drawing.Point(115, 19)
        Me.TextBox65.Multiline = True
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(63, 21)
        Me.TextBox65.TabIndex = 64
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label65.Location = New System.Drawing.Point(104, 23)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(11, 12)
        Me.Label65.TabIndex = 63
        Me.Label65.Text = "-"
        '
        'TextBox66
        '
        Me.TextBox66.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox66.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox66.Location = New System.Drawing.Point(41, 19)
        Me.TextBox66.Multiline = True
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(63, 21)
        Me.TextBox66.TabIndex = 62
        '
        'CheckBox109
        '
        Me.CheckBox109.AutoSize = True
        Me.CheckBox109.Location = New System.Drawing.Point(161, 114)
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox109.TabIndex = 56
        Me.CheckBox109.Text = "多个"
        Me.CheckBox109.UseVisualStyleBackColor = True
        '
        'CheckBox110
        '
        Me.CheckBox110.AutoSize = True
        Me.CheckBox110.Location = New System.Drawing.Point(209, 114)
        Me.CheckBox110.Name = "CheckBox110"
        Me.CheckBox110.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox110.TabIndex = 55
        Me.CheckBox110.Text = "多个"
        Me.CheckBox110.UseVisualStyleBackColor = True
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label97.Location = New System.Drawing.Point(102, 138)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(11, 12)
        Me.Label97.TabIndex = 54
        Me.Label97.Text = "-"
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown8.Location = New System.Drawing.Point(113, 134)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown8.TabIndex = 53
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown9.Location = New System.Drawing.Point(59, 134)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown9.TabIndex = 52
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(6, 138)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(53, 12)
        Me.Label99.TabIndex = 51
        Me.Label99.Text = "差不超过"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label190.Location = New System.Drawing.Point(102, 115)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(11, 12)
        Me.Label190.TabIndex = 50
        Me.Label190.Text = "-"
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown10.Location = New System.Drawing.Point(113, 111)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown10.TabIndex = 49
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown11.Location = New System.Drawing.Point(59, 111)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown11.TabIndex = 48
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(6, 115)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(53, 12)
        Me.Label191.TabIndex = 47
        Me.Label191.Text = "差不为10"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label194.Location = New System.Drawing.Point(12, 22)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(29, 12)
        Me.Label194.TabIndex = 39
        Me.Label194.Text = "条件"
        '
        'dgv多组两码合段组
        '
        Me.dgv多组两码合段组.AllowUserToAddRows = False
        Me.dgv多组两码合段组.AllowUserToDeleteRows = False
        Me.dgv多组两码合段组.AllowUserToResizeColumns = False
        Me.dgv多组两码合段组.AllowUserToResizeRows = False
        Me.dgv多组两码合段组.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgv多组两码合段组.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码合段组.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.dgv多组两码合段组.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码合段组.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewCheckBoxColumn3})
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle30.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组两码合段组.DefaultCellStyle = DataGridViewCellStyle30
        Me.dgv多组两码合段组.EnableHeadersVisualStyles = False
        Me.dgv多组两码合段组.Location = New System.Drawing.Point(6, 46)
        Me.dgv多组两码合段组.Name = "dgv多组两码合段组"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码合段组.RowHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.dgv多组两码合段组.RowHeadersVisible = False
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组两码合段组.RowsDefaultCellStyle = DataGridViewCellStyle32
        Me.dgv多组两码合段组.RowTemplate.Height = 18
        Me.dgv多组两码合段组.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码合段组.Size = New System.Drawing.Size(280, 62)
        Me.dgv多组两码合段组.TabIndex = 37
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.FillWeight = 213.0571!
        Me.DataGridViewTextBoxColumn4.HeaderText = "条件"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "段码"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 23
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.FillWeight = 11.57919!
        Me.DataGridViewCheckBoxColumn3.HeaderText = "多个"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.Width = 35
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button18.Location = New System.Drawing.Point(292, 106)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(50, 20)
        Me.Button18.TabIndex = 12
        Me.Button18.Text = "经典截图"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button19.Location = New System.Drawing.Point(292, 86)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(50, 20)
        Me.Button19.TabIndex = 3
        Me.Button19.Text = "整数模拟"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button20.Location = New System.Drawing.Point(292, 66)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(50, 20)
        Me.Button20.TabIndex = 2
        Me.Button20.Text = "走势图"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button21.Location = New System.Drawing.Point(292, 46)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(50, 20)
        Me.Button21.TabIndex = 1
        Me.Button21.Text = "测试"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.CheckBox74)
        Me.GroupBox37.Controls.Add(Me.ComboBox24)
        Me.GroupBox37.Controls.Add(Me.ComboBox25)
        Me.GroupBox37.Controls.Add(Me.Button54)
        Me.GroupBox37.Controls.Add(Me.RadioButton107)
        Me.GroupBox37.Controls.Add(Me.RadioButton108)
        Me.GroupBox37.Controls.Add(Me.Label92)
        Me.GroupBox37.Controls.Add(Me.Label93)
        Me.GroupBox37.Location = New System.Drawing.Point(16, 6)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(708, 50)
        Me.GroupBox37.TabIndex = 53
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "时时彩频道"
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Location = New System.Drawing.Point(238, 21)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox74.TabIndex = 31
        Me.CheckBox74.Text = "复式投注"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'ComboBox24
        '
        Me.ComboBox24.FormattingEnabled = True
    End Sub

End Class
