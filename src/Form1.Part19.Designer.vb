Partial Class Form1

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        '
        'ComboBox40
        '
        Me.ComboBox40.Items.AddRange(New Object() {"00", "01", "02", "03", "10", "11", "12", "13", "14", "23", "46", "56", "43", "60"})
        Me.ComboBox40.Location = New System.Drawing.Point(229, 30)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(64, 20)
        Me.ComboBox40.TabIndex = 42
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label174.Location = New System.Drawing.Point(212, 34)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(17, 12)
        Me.Label174.TabIndex = 41
        Me.Label174.Text = "结"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label175.Location = New System.Drawing.Point(102, 183)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(11, 12)
        Me.Label175.TabIndex = 35
        Me.Label175.Text = "~"
        '
        'NumericUpDown50
        '
        Me.NumericUpDown50.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown50.Location = New System.Drawing.Point(113, 179)
        Me.NumericUpDown50.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown50.Name = "NumericUpDown50"
        Me.NumericUpDown50.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown50.TabIndex = 34
        '
        'NumericUpDown51
        '
        Me.NumericUpDown51.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown51.Location = New System.Drawing.Point(59, 179)
        Me.NumericUpDown51.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown51.Name = "NumericUpDown51"
        Me.NumericUpDown51.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown51.TabIndex = 33
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox93.Location = New System.Drawing.Point(140, 30)
        Me.TextBox93.Multiline = True
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(72, 21)
        Me.TextBox93.TabIndex = 28
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(99, 34)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(41, 12)
        Me.Label176.TabIndex = 27
        Me.Label176.Text = "合差"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(6, 183)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(53, 12)
        Me.Label177.TabIndex = 26
        Me.Label177.Text = "进位范围"
        '
        'Button140
        '
        Me.Button140.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button140.Location = New System.Drawing.Point(300, 123)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(50, 20)
        Me.Button140.TabIndex = 12
        Me.Button140.Text = "粘贴"
        Me.Button140.UseVisualStyleBackColor = True
        '
        'dgv多组两码合差进位
        '
        Me.dgv多组两码合差进位.AllowUserToAddRows = False
        Me.dgv多组两码合差进位.AllowUserToDeleteRows = False
        Me.dgv多组两码合差进位.AllowUserToResizeColumns = False
        Me.dgv多组两码合差进位.AllowUserToResizeRows = False
        Me.dgv多组两码合差进位.BackgroundColor = System.Drawing.Color.White
        Me.dgv多组两码合差进位.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码合差进位.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewCheckBoxColumn15})
        Me.dgv多组两码合差进位.EnableHeadersVisualStyles = False
        Me.dgv多组两码合差进位.Location = New System.Drawing.Point(6, 63)
        Me.dgv多组两码合差进位.Name = "dgv多组两码合差进位"
        Me.dgv多组两码合差进位.RowHeadersVisible = False
        Me.dgv多组两码合差进位.RowTemplate.Height = 18
        Me.dgv多组两码合差进位.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码合差进位.Size = New System.Drawing.Size(287, 110)
        Me.dgv多组两码合差进位.TabIndex = 11
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn47.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn47.HeaderText = "合差"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn48.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn48.HeaderText = "范围"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn15
        '
        Me.DataGridViewCheckBoxColumn15.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn15.HeaderText = "启用"
        Me.DataGridViewCheckBoxColumn15.Name = "DataGridViewCheckBoxColumn15"
        Me.DataGridViewCheckBoxColumn15.Width = 50
        '
        'Button141
        '
        Me.Button141.Location = New System.Drawing.Point(300, 103)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(50, 20)
        Me.Button141.TabIndex = 3
        Me.Button141.Text = "清空"
        Me.Button141.UseVisualStyleBackColor = True
        '
        'Button142
        '
        Me.Button142.Location = New System.Drawing.Point(300, 83)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(50, 20)
        Me.Button142.TabIndex = 2
        Me.Button142.Text = "删除"
        Me.Button142.UseVisualStyleBackColor = True
        '
        'Button143
        '
        Me.Button143.Location = New System.Drawing.Point(300, 63)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(50, 20)
        Me.Button143.TabIndex = 1
        Me.Button143.Text = "添加"
        Me.Button143.UseVisualStyleBackColor = True
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.Button429)
        Me.GroupBox43.Controls.Add(Me.Button190)
        Me.GroupBox43.Controls.Add(Me.Button167)
        Me.GroupBox43.Controls.Add(Me.CheckBox93)
        Me.GroupBox43.Controls.Add(Me.CheckBox94)
        Me.GroupBox43.Controls.Add(Me.CheckBox95)
        Me.GroupBox43.Controls.Add(Me.Label165)
        Me.GroupBox43.Controls.Add(Me.NumericUpDown44)
        Me.GroupBox43.Controls.Add(Me.NumericUpDown45)
        Me.GroupBox43.Controls.Add(Me.Label166)
        Me.GroupBox43.Controls.Add(Me.ComboBox38)
        Me.GroupBox43.Controls.Add(Me.Label167)
        Me.GroupBox43.Controls.Add(Me.Label168)
        Me.GroupBox43.Controls.Add(Me.NumericUpDown46)
        Me.GroupBox43.Controls.Add(Me.NumericUpDown47)
        Me.GroupBox43.Controls.Add(Me.TextBox92)
        Me.GroupBox43.Controls.Add(Me.Label169)
        Me.GroupBox43.Controls.Add(Me.Label170)
        Me.GroupBox43.Controls.Add(Me.Button136)
        Me.GroupBox43.Controls.Add(Me.dgv多组两码合差不进位)
        Me.GroupBox43.Controls.Add(Me.Button137)
        Me.GroupBox43.Controls.Add(Me.Button138)
        Me.GroupBox43.Controls.Add(Me.Button139)
        Me.GroupBox43.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox43.Location = New System.Drawing.Point(16, 302)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(367, 228)
        Me.GroupBox43.TabIndex = 50
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "多组两码合差不进位"
        '
        'Button429
        '
        Me.Button429.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button429.Location = New System.Drawing.Point(300, 143)
        Me.Button429.Name = "Button429"
        Me.Button429.Size = New System.Drawing.Size(64, 20)
        Me.Button429.TabIndex = 95
        Me.Button429.Text = "去重粘贴"
        Me.Button429.UseVisualStyleBackColor = True
        '
        'Button190
        '
        Me.Button190.Location = New System.Drawing.Point(238, 176)
        Me.Button190.Name = "Button190"
        Me.Button190.Size = New System.Drawing.Size(41, 25)
        Me.Button190.TabIndex = 94
        Me.Button190.Text = "设范围"
        Me.Button190.UseVisualStyleBackColor = True
        '
        'Button167
        '
        Me.Button167.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button167.Location = New System.Drawing.Point(285, 176)
        Me.Button167.Name = "Button167"
        Me.Button167.Size = New System.Drawing.Size(65, 25)
        Me.Button167.TabIndex = 93
        Me.Button167.Text = "复制"
        Me.Button167.UseVisualStyleBackColor = True
        '
        'CheckBox93
        '
        Me.CheckBox93.AutoSize = True
        Me.CheckBox93.Location = New System.Drawing.Point(258, 204)
        Me.CheckBox93.Name = "CheckBox93"
        Me.CheckBox93.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox93.TabIndex = 49
        Me.CheckBox93.Text = "计重"
        Me.CheckBox93.UseVisualStyleBackColor = True
        '
        'CheckBox94
        '
        Me.CheckBox94.AutoSize = True
        Me.CheckBox94.Location = New System.Drawing.Point(162, 204)
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox94.TabIndex = 48
        Me.CheckBox94.Text = "A-B"
        Me.CheckBox94.UseVisualStyleBackColor = True
        '
        'CheckBox95
        '
        Me.CheckBox95.AutoSize = True
        Me.CheckBox95.Location = New System.Drawing.Point(210, 204)
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox95.TabIndex = 47
        Me.CheckBox95.Text = "启用"
        Me.CheckBox95.UseVisualStyleBackColor = True
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label165.Location = New System.Drawing.Point(102, 206)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(11, 12)
        Me.Label165.TabIndex = 46
        Me.Label165.Text = "~"
        '
        'NumericUpDown44
        '
        Me.NumericUpDown44.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown44.Location = New System.Drawing.Point(113, 202)
        Me.NumericUpDown44.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown44.TabIndex = 45
        '
        'NumericUpDown45
        '
        Me.NumericUpDown45.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown45.Location = New System.Drawing.Point(59, 202)
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.NumericUpDown45.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown45.TabIndex = 44
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(6, 206)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(53, 12)
        Me.Label166.TabIndex = 43
        Me.Label166.Text = "进位范围"
        '
        'ComboBox38
        '
        Me.ComboBox38.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Items.AddRange(New Object() {"00", "01", "02", "03", "10", "11", "12", "13", "14", "23", "46", "56", "43", "60"})
        Me.ComboBox38.Location = New System.Drawing.Point(229, 30)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(64, 20)
        Me.ComboBox38.TabIndex = 42
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label167.Location = New System.Drawing.Point(212, 34)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(17, 12)
        Me.Label167.TabIndex = 41
        Me.Label167.Text = "结"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label168.Location = New System.Drawing.Point(102, 183)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(11, 12)
        Me.Label168.TabIndex = 35
        Me.Label168.Text = "~"
        '
        'NumericUpDown46
        '
        Me.NumericUpDown46.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown46.Location = New System.Drawing.Point(113, 179)
        Me.NumericUpDown46.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown46.Name = "NumericUpDown46"
        Me.NumericUpDown46.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown46.TabIndex = 34
        '
        'NumericUpDown47
        '
        Me.NumericUpDown47.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown47.Location = New System.Drawing.Point(59, 179)
        Me.NumericUpDown47.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown47.Name = "NumericUpDown47"
        Me.NumericUpDown47.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown47.TabIndex = 33
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox92.Location = New System.Drawing.Point(140, 30)
        Me.TextBox92.Multiline = True
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(72, 21)
        Me.TextBox92.TabIndex = 28
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(99, 34)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(41, 12)
        Me.Label169.TabIndex = 27
        Me.Label169.Text = "合差"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(6, 183)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(53, 12)
        Me.Label170.TabIndex = 26
        Me.Label170.Text = "进位范围"
        '
        'Button136
        '
        Me.Button136.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button136.Location = New System.Drawing.Point(300, 123)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(50, 20)
        Me.Button136.TabIndex = 12
        Me.Button136.Text = "粘贴"
        Me.Button136.UseVisualStyleBackColor = True
        '
        'dgv多组两码合差不进位
        '
        Me.dgv多组两码合差不进位.AllowUserToAddRows = False
        Me.dgv多组两码合差不进位.AllowUserToDeleteRows = False
        Me.dgv多组两码合差不进位.AllowUserToResizeColumns = False
        Me.dgv多组两码合差不进位.AllowUserToResizeRows = False
        Me.dgv多组两码合差不进位.BackgroundColor = System.Drawing.Color.White
        Me.dgv多组两码合差不进位.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码合差不进位.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewCheckBoxColumn14})
        Me.dgv多组两码合差不进位.EnableHeadersVisualStyles = False
        Me.dgv多组两码合差不进位.Location = New System.Drawing.Point(6, 63)
        Me.dgv多组两码合差不进位.Name = "dgv多组两码合差不进位"
        Me.dgv多组两码合差不进位.RowHeadersVisible = False
        Me.dgv多组两码合差不进位.RowTemplate.Height = 18
        Me.dgv多组两码合差不进位.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码合差不进位.Size = New System.Drawing.Size(287, 110)
        Me.dgv多组两码合差不进位.TabIndex = 11
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn44.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn44.HeaderText = "合差"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn45.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn45.HeaderText = "范围"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn14
        '
        Me.DataGridViewCheckBoxColumn14.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn14.HeaderText = "启用"
        Me.DataGridViewCheckBoxColumn14.Name = "DataGridViewCheckBoxColumn14"
        Me.DataGridViewCheckBoxColumn14.Width = 50
        '
        'Button137
        '
        Me.Button137.Location = New System.Drawing.Point(300, 103)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(50, 20)
        Me.Button137.TabIndex = 3
        Me.Button137.Text = "清空"
        Me.Button137.UseVisualStyleBackColor = True
        '
        'Button138
        '
        Me.Button138.Location = New System.Drawing.Point(300, 83)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(50, 20)
        Me.Button138.TabIndex = 2
        Me.Button138.Text = "删除"
        Me.Button138.UseVisualStyleBackColor = True
        '
        'Button139
        '
        Me.Button139.Location = New System.Drawing.Point(300, 63)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(50, 20)
        Me.Button139.TabIndex = 1
        Me.Button139.Text = "添加"
        Me.Button139.UseVisualStyleBackColor = True
    End Sub
End Class
