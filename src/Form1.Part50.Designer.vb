Partial Class Form1

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart50()
        Me.TabPage35.Controls.Add(Me.GroupBox146)
        Me.TabPage35.Location = New System.Drawing.Point(4, 49)
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage35.Size = New System.Drawing.Size(844, 551)
        Me.TabPage35.TabIndex = 19
        Me.TabPage35.Text = "多组容错"
        Me.TabPage35.UseVisualStyleBackColor = True
        '
        'GroupBox142
        '
        Me.GroupBox142.Controls.Add(Me.Button470)
        Me.GroupBox142.Controls.Add(Me.Button471)
        Me.GroupBox142.Controls.Add(Me.Button472)
        Me.GroupBox142.Controls.Add(Me.CheckBox191)
        Me.GroupBox142.Controls.Add(Me.CheckBox192)
        Me.GroupBox142.Controls.Add(Me.CheckBox193)
        Me.GroupBox142.Controls.Add(Me.Label566)
        Me.GroupBox142.Controls.Add(Me.NumericUpDown314)
        Me.GroupBox142.Controls.Add(Me.NumericUpDown315)
        Me.GroupBox142.Controls.Add(Me.Label567)
        Me.GroupBox142.Controls.Add(Me.ComboBox80)
        Me.GroupBox142.Controls.Add(Me.Label568)
        Me.GroupBox142.Controls.Add(Me.Label569)
        Me.GroupBox142.Controls.Add(Me.NumericUpDown316)
        Me.GroupBox142.Controls.Add(Me.NumericUpDown317)
        Me.GroupBox142.Controls.Add(Me.TextBox148)
        Me.GroupBox142.Controls.Add(Me.Label570)
        Me.GroupBox142.Controls.Add(Me.Label571)
        Me.GroupBox142.Controls.Add(Me.Button473)
        Me.GroupBox142.Controls.Add(Me.DataGridView16)
        Me.GroupBox142.Controls.Add(Me.Button474)
        Me.GroupBox142.Controls.Add(Me.Button475)
        Me.GroupBox142.Controls.Add(Me.Button476)
        Me.GroupBox142.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox142.Location = New System.Drawing.Point(396, 302)
        Me.GroupBox142.Name = "GroupBox142"
        Me.GroupBox142.Size = New System.Drawing.Size(367, 228)
        Me.GroupBox142.TabIndex = 57
        Me.GroupBox142.TabStop = False
        Me.GroupBox142.Text = "多组号码容错"
        '
        'Button470
        '
        Me.Button470.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button470.Location = New System.Drawing.Point(300, 143)
        Me.Button470.Name = "Button470"
        Me.Button470.Size = New System.Drawing.Size(64, 20)
        Me.Button470.TabIndex = 95
        Me.Button470.Text = "粘贴号码"
        Me.Button470.UseVisualStyleBackColor = True
        '
        'Button471
        '
        Me.Button471.Location = New System.Drawing.Point(238, 175)
        Me.Button471.Name = "Button471"
        Me.Button471.Size = New System.Drawing.Size(41, 25)
        Me.Button471.TabIndex = 94
        Me.Button471.Text = "修改"
        Me.Button471.UseVisualStyleBackColor = True
        '
        'Button472
        '
        Me.Button472.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button472.Location = New System.Drawing.Point(285, 175)
        Me.Button472.Name = "Button472"
        Me.Button472.Size = New System.Drawing.Size(65, 25)
        Me.Button472.TabIndex = 93
        Me.Button472.Text = "复制选中"
        Me.Button472.UseVisualStyleBackColor = True
        '
        'CheckBox191
        '
        Me.CheckBox191.AutoSize = True
        Me.CheckBox191.Location = New System.Drawing.Point(258, 205)
        Me.CheckBox191.Name = "CheckBox191"
        Me.CheckBox191.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox191.TabIndex = 49
        Me.CheckBox191.Text = "反选"
        Me.CheckBox191.UseVisualStyleBackColor = True
        '
        'CheckBox192
        '
        Me.CheckBox192.AutoSize = True
        Me.CheckBox192.Location = New System.Drawing.Point(162, 205)
        Me.CheckBox192.Name = "CheckBox192"
        Me.CheckBox192.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox192.TabIndex = 48
        Me.CheckBox192.Text = "胆码"
        Me.CheckBox192.UseVisualStyleBackColor = True
        '
        'CheckBox193
        '
        Me.CheckBox193.AutoSize = True
        Me.CheckBox193.Location = New System.Drawing.Point(210, 205)
        Me.CheckBox193.Name = "CheckBox193"
        Me.CheckBox193.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox193.TabIndex = 47
        Me.CheckBox193.Text = "启用"
        Me.CheckBox193.UseVisualStyleBackColor = True
        '
        'Label566
        '
        Me.Label566.AutoSize = True
        Me.Label566.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label566.Location = New System.Drawing.Point(102, 207)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(11, 12)
        Me.Label566.TabIndex = 46
        Me.Label566.Text = "-"
        '
        'NumericUpDown314
        '
        Me.NumericUpDown314.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown314.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown314.Location = New System.Drawing.Point(113, 203)
        Me.NumericUpDown314.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown314.Name = "NumericUpDown314"
        Me.NumericUpDown314.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown314.TabIndex = 45
        '
        'NumericUpDown315
        '
        Me.NumericUpDown315.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown315.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown315.Location = New System.Drawing.Point(59, 203)
        Me.NumericUpDown315.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown315.Name = "NumericUpDown315"
        Me.NumericUpDown315.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown315.TabIndex = 44
        '
        'Label567
        '
        Me.Label567.AutoSize = True
        Me.Label567.Location = New System.Drawing.Point(6, 207)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(53, 12)
        Me.Label567.TabIndex = 43
        Me.Label567.Text = "容错范围"
        '
        'ComboBox80
        '
        Me.ComboBox80.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox80.FormattingEnabled = True
        Me.ComboBox80.Items.AddRange(New Object() {"0", "1", "2", "3", "01", "02", "03", "12", "13", "23", "012", "013", "023", "123"})
    End Sub
End Class
