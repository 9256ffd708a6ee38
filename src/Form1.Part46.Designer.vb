Partial Class Form1

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart46()
        Me.NumericUpDown240.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown240.Name = "NumericUpDown240"
        Me.NumericUpDown240.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown240.TabIndex = 25
        Me.NumericUpDown240.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label455
        '
        Me.Label455.AutoSize = True
        Me.Label455.Location = New System.Drawing.Point(5, 58)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(53, 12)
        Me.Label455.TabIndex = 24
        Me.Label455.Text = "杀码名次"
        '
        'Label456
        '
        Me.Label456.AutoSize = True
        Me.Label456.Location = New System.Drawing.Point(88, 58)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(17, 12)
        Me.Label456.TabIndex = 23
        Me.Label456.Text = "至"
        '
        'Button397
        '
        Me.Button397.Location = New System.Drawing.Point(300, 22)
        Me.Button397.Name = "Button397"
        Me.Button397.Size = New System.Drawing.Size(97, 25)
        Me.Button397.TabIndex = 22
        Me.Button397.Text = "相同似不同排序"
        Me.Button397.UseVisualStyleBackColor = True
        '
        'CheckBox130
        '
        Me.CheckBox130.AutoSize = True
        Me.CheckBox130.Location = New System.Drawing.Point(205, 27)
        Me.CheckBox130.Name = "CheckBox130"
        Me.CheckBox130.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox130.TabIndex = 21
        Me.CheckBox130.Text = "小数在前"
        Me.CheckBox130.UseVisualStyleBackColor = True
        '
        'Label457
        '
        Me.Label457.AutoSize = True
        Me.Label457.Location = New System.Drawing.Point(138, 58)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(29, 12)
        Me.Label457.TabIndex = 20
        Me.Label457.Text = "位杀"
        '
        'NumericUpDown241
        '
        Me.NumericUpDown241.Location = New System.Drawing.Point(59, 54)
        Me.NumericUpDown241.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown241.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown241.Name = "NumericUpDown241"
        Me.NumericUpDown241.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown241.TabIndex = 19
        Me.NumericUpDown241.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown242
        '
        Me.NumericUpDown242.Location = New System.Drawing.Point(106, 54)
        Me.NumericUpDown242.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown242.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown242.Name = "NumericUpDown242"
        Me.NumericUpDown242.Size = New System.Drawing.Size(29, 21)
        Me.NumericUpDown242.TabIndex = 18
        Me.NumericUpDown242.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label458
        '
        Me.Label458.AutoSize = True
        Me.Label458.Location = New System.Drawing.Point(202, 58)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(12, 12)
        Me.Label458.TabIndex = 17
        Me.Label458.Text = "至"
        '
        'Label459
        '
        Me.Label459.AutoSize = True
        Me.Label459.Location = New System.Drawing.Point(262, 58)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(101, 12)
        Me.Label459.TabIndex = 16
        Me.Label459.Text = "(排序名次区间)"
        '
        'GroupBox127
        '
        Me.GroupBox127.Controls.Add(Me.TabControl19)
        Me.GroupBox127.Location = New System.Drawing.Point(3, 54)
        Me.GroupBox127.Name = "GroupBox127"
        Me.GroupBox127.Size = New System.Drawing.Size(414, 380)
        Me.GroupBox127.TabIndex = 15
        Me.GroupBox127.TabStop = False
        Me.GroupBox127.Text = "统计结果"
        '
        'TabControl19
        '
        Me.TabControl19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl19.Location = New System.Drawing.Point(3, 17)
        Me.TabControl19.Name = "TabControl19"
        Me.TabControl19.SelectedIndex = 0
        Me.TabControl19.Size = New System.Drawing.Size(408, 360)
        Me.TabControl19.TabIndex = 0
        '
        'GroupBox130
        '
        Me.GroupBox130.Controls.Add(Me.CheckBox140)
        Me.GroupBox130.Controls.Add(Me.Label460)
        Me.GroupBox130.Controls.Add(Me.Label461)
        Me.GroupBox130.Controls.Add(Me.NumericUpDown243)
        Me.GroupBox130.Controls.Add(Me.Label462)
        Me.GroupBox130.Controls.Add(Me.Label485)
        Me.GroupBox130.Controls.Add(Me.Button270)
        Me.GroupBox130.Controls.Add(Me.Label486)
        Me.GroupBox130.Controls.Add(Me.Label487)
        Me.GroupBox130.Controls.Add(Me.Label488)
        Me.GroupBox130.Controls.Add(Me.NumericUpDown244)
        Me.GroupBox130.Controls.Add(Me.NumericUpDown245)
        Me.GroupBox130.Controls.Add(Me.Label504)
        Me.GroupBox130.Controls.Add(Me.NumericUpDown246)
        Me.GroupBox130.Controls.Add(Me.NumericUpDown277)
        Me.GroupBox130.Controls.Add(Me.NumericUpDown278)
        Me.GroupBox130.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox130.Name = "GroupBox130"
        Me.GroupBox130.Size = New System.Drawing.Size(823, 48)
        Me.GroupBox130.TabIndex = 14
        Me.GroupBox130.TabStop = False
        Me.GroupBox130.Text = "大数据守恒分析"
        '
        'CheckBox140
        '
        Me.CheckBox140.AutoSize = True
        Me.CheckBox140.Location = New System.Drawing.Point(640, 21)
        Me.CheckBox140.Name = "CheckBox140"
        Me.CheckBox140.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox140.TabIndex = 15
        Me.CheckBox140.Text = "继续计算"
        Me.CheckBox140.UseVisualStyleBackColor = True
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Location = New System.Drawing.Point(6, 23)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(29, 12)
        Me.Label460.TabIndex = 14
        Me.Label460.Text = "期数"
        '
        'Label461
        '
        Me.Label461.AutoSize = True
        Me.Label461.Location = New System.Drawing.Point(94, 23)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(41, 12)
        Me.Label461.TabIndex = 13
        Me.Label461.Text = "命中率"
        '
        'NumericUpDown243
        '
        Me.NumericUpDown243.Location = New System.Drawing.Point(39, 19)
        Me.NumericUpDown243.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown243.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown243.Name = "NumericUpDown243"
        Me.NumericUpDown243.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDown243.TabIndex = 12
        Me.NumericUpDown243.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label462
        '
        Me.Label462.AutoSize = True
        Me.Label462.Location = New System.Drawing.Point(190, 23)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(23, 12)
        Me.Label462.TabIndex = 11
        Me.Label462.Text = "%至"
        '
        'Label485
        '
        Me.Label485.AutoSize = True
        Me.Label485.Location = New System.Drawing.Point(268, 23)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(11, 12)
        Me.Label485.TabIndex = 10
        Me.Label485.Text = "%"
        '
        'Button270
        '
        Me.Button270.Location = New System.Drawing.Point(730, 17)
        Me.Button270.Name = "Button270"
        Me.Button270.Size = New System.Drawing.Size(87, 25)
        Me.Button270.TabIndex = 9
        Me.Button270.Text = "刷  新"
        Me.Button270.UseVisualStyleBackColor = True
        '
        'Label486
        '
        Me.Label486.AutoSize = True
        Me.Label486.Location = New System.Drawing.Point(286, 23)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(41, 12)
        Me.Label486.TabIndex = 8
        Me.Label486.Text = "号码集"
        '
        'Label487
        '
        Me.Label487.AutoSize = True
        Me.Label487.Location = New System.Drawing.Point(384, 23)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(41, 12)
        Me.Label487.TabIndex = 7
        Me.Label487.Text = "一组数"
        '
        'Label488
        '
        Me.Label488.AutoSize = True
        Me.Label488.Location = New System.Drawing.Point(482, 23)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(53, 12)
        Me.Label488.TabIndex = 6
        Me.Label488.Text = "大底注数"
        '
        'NumericUpDown244
        '
        Me.NumericUpDown244.Location = New System.Drawing.Point(137, 19)
        Me.NumericUpDown244.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown244.Name = "NumericUpDown244"
        Me.NumericUpDown244.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDown244.TabIndex = 5
        Me.NumericUpDown244.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'NumericUpDown245
        '
        Me.NumericUpDown245.Location = New System.Drawing.Point(215, 19)
        Me.NumericUpDown245.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown245.Name = "NumericUpDown245"
        Me.NumericUpDown245.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDown245.TabIndex = 4
        Me.NumericUpDown245.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label504
        '
        Me.Label504.AutoSize = True
        Me.Label504.Location = New System.Drawing.Point(594, 23)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(17, 12)
        Me.Label504.TabIndex = 3
        Me.Label504.Text = "注"
        '
        'NumericUpDown246
        '
        Me.NumericUpDown246.Location = New System.Drawing.Point(329, 19)
        Me.NumericUpDown246.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown246.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown246.Name = "NumericUpDown246"
        Me.NumericUpDown246.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDown246.TabIndex = 2
        Me.NumericUpDown246.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown277
        '
        Me.NumericUpDown277.Location = New System.Drawing.Point(427, 19)
        Me.NumericUpDown277.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown277.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown277.Name = "NumericUpDown277"
        Me.NumericUpDown277.Size = New System.Drawing.Size(50, 21)
        Me.NumericUpDown277.TabIndex = 1
        Me.NumericUpDown277.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumericUpDown278
        '
        Me.NumericUpDown278.Location = New System.Drawing.Point(537, 19)
        Me.NumericUpDown278.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown278.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown278.Name = "NumericUpDown278"
        Me.NumericUpDown278.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown278.TabIndex = 0
        Me.NumericUpDown278.Value = New Decimal(New Integer() {500, 0, 0, 0})
    End Sub
End Class
