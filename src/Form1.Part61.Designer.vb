Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart61()
        Dim DataGridViewCellStyle133 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle134 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle135 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle136 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle155 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle156 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle157 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle158 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        ComboBox92.Location = New System.Drawing.Point(258, 29)
        ComboBox92.Name = "ComboBox92"
        ComboBox92.Size = New System.Drawing.Size(83, 20)
        ComboBox92.TabIndex = 42
        Label620.AutoSize = True
        Label620.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label620.Location = New System.Drawing.Point(241, 33)
        Label620.Name = "Label620"
        Label620.Size = New System.Drawing.Size(17, 12)
        Label620.TabIndex = 41
        Label620.Text = "赔"
        Label621.AutoSize = True
        Label621.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label621.Location = New System.Drawing.Point(102, 183)
        Label621.Name = "Label621"
        Label621.Size = New System.Drawing.Size(11, 12)
        Label621.TabIndex = 35
        Label621.Text = "/"
        NumericUpDown340.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        NumericUpDown340.ForeColor = System.Drawing.SystemColors.ControlText
        NumericUpDown340.Location = New System.Drawing.Point(113, 179)
        NumericUpDown340.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumericUpDown340.Name = "NumericUpDown340"
        NumericUpDown340.Size = New System.Drawing.Size(43, 21)
        NumericUpDown340.TabIndex = 34
        NumericUpDown341.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        NumericUpDown341.ForeColor = System.Drawing.SystemColors.ControlText
        NumericUpDown341.Location = New System.Drawing.Point(59, 179)
        NumericUpDown341.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumericUpDown341.Name = "NumericUpDown341"
        NumericUpDown341.Size = New System.Drawing.Size(43, 21)
        NumericUpDown341.TabIndex = 33
        TextBox164.BackColor = System.Drawing.Color.LightYellow
        TextBox164.Location = New System.Drawing.Point(169, 29)
        TextBox164.Multiline = True
        TextBox164.Name = "TextBox164"
        TextBox164.Size = New System.Drawing.Size(72, 21)
        TextBox164.TabIndex = 28
        Label622.AutoSize = True
        Label622.Location = New System.Drawing.Point(128, 33)
        Label622.Name = "Label622"
        Label622.Size = New System.Drawing.Size(41, 12)
        Label622.TabIndex = 27
        Label622.Text = "设累加"
        Label623.AutoSize = True
        Label623.Location = New System.Drawing.Point(6, 183)
        Label623.Name = "Label623"
        Label623.Size = New System.Drawing.Size(53, 12)
        Label623.TabIndex = 26
        Label623.Text = "奖率返点"
        Button531.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button531.Location = New System.Drawing.Point(339, 123)
        Button531.Name = "Button531"
        Button531.Size = New System.Drawing.Size(50, 20)
        Button531.TabIndex = 12
        Button531.Text = "删除"
        Button531.UseVisualStyleBackColor = True
        DataGridView24.AllowUserToAddRows = False
        DataGridView24.AllowUserToDeleteRows = False
        DataGridView24.AllowUserToResizeColumns = False
        DataGridView24.AllowUserToResizeRows = False
        DataGridView24.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle133.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle133.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle133.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle133.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle133.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle133.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle133.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView24.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle133
        DataGridView24.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView24.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn108, DataGridViewTextBoxColumn109, DataGridViewCheckBoxColumn47})
        DataGridViewCellStyle134.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle134.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle134.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle134.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle134.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle134.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle134.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView24.DefaultCellStyle = DataGridViewCellStyle134
        DataGridView24.EnableHeadersVisualStyles = False
        DataGridView24.Location = New System.Drawing.Point(6, 63)
        DataGridView24.Name = "DataGridView24"
        DataGridViewCellStyle135.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle135.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle135.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle135.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle135.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle135.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle135.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView24.RowHeadersDefaultCellStyle = DataGridViewCellStyle135
        DataGridView24.RowHeadersVisible = False
        DataGridViewCellStyle136.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle136.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle136.SelectionForeColor = System.Drawing.Color.Blue
        DataGridView24.RowsDefaultCellStyle = DataGridViewCellStyle136
        DataGridView24.RowTemplate.Height = 18
        DataGridView24.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridView24.Size = New System.Drawing.Size(327, 110)
        DataGridView24.TabIndex = 11
        DataGridViewTextBoxColumn108.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn108.FillWeight = 140.3509!
        DataGridViewTextBoxColumn108.HeaderText = "设累加"
        DataGridViewTextBoxColumn108.Name = "设累加"
        DataGridViewTextBoxColumn108.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn109.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewTextBoxColumn109.FillWeight = 82.46239!
        DataGridViewTextBoxColumn109.HeaderText = "最低值"
        DataGridViewTextBoxColumn109.Name = "最低值"
        DataGridViewTextBoxColumn109.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewCheckBoxColumn47.FillWeight = 84.28545!
        DataGridViewCheckBoxColumn47.HeaderText = "取消"
        DataGridViewCheckBoxColumn47.Name = "赔"
        DataGridViewCheckBoxColumn47.Width = 50
        Button532.Location = New System.Drawing.Point(339, 103)
        Button532.Name = "Button532"
        Button532.Size = New System.Drawing.Size(50, 20)
        Button532.TabIndex = 3
        Button532.Text = "修改"
        Button532.UseVisualStyleBackColor = True
        Button533.Location = New System.Drawing.Point(339, 83)
        Button533.Name = "Button533"
        Button533.Size = New System.Drawing.Size(50, 20)
        Button533.TabIndex = 2
        Button533.Text = "插入"
        Button533.UseVisualStyleBackColor = True
        Button534.Location = New System.Drawing.Point(339, 63)
        Button534.Name = "Button534"
        Button534.Size = New System.Drawing.Size(50, 20)
        Button534.TabIndex = 1
        Button534.Text = "添加"
        Button534.UseVisualStyleBackColor = True
        GroupBox155.Controls.Add(Button543)
        GroupBox155.Controls.Add(Button544)
        GroupBox155.Controls.Add(Button545)
        GroupBox155.Controls.Add(CheckBox220)
        GroupBox155.Controls.Add(CheckBox221)
        GroupBox155.Controls.Add(ComboBox96)
        GroupBox155.Controls.Add(TextBox166)
        GroupBox155.Controls.Add(Label632)
        GroupBox155.Controls.Add(TextBox167)
        GroupBox155.Controls.Add(Label633)
        GroupBox155.Controls.Add(Label634)
        GroupBox155.Controls.Add(NumericUpDown346)
        GroupBox155.Controls.Add(NumericUpDown347)
        GroupBox155.Controls.Add(Label635)
        GroupBox155.Controls.Add(TextBox168)
        GroupBox155.Controls.Add(Label636)
        GroupBox155.Controls.Add(Label637)
        GroupBox155.Controls.Add(Button546)
        GroupBox155.Controls.Add(DataGridView26)
        GroupBox155.Controls.Add(Button547)
        GroupBox155.Controls.Add(Button548)
        GroupBox155.Controls.Add(Button549)
        GroupBox155.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        GroupBox155.Location = New System.Drawing.Point(428, 302)
        GroupBox155.Name = "GroupBox155"
        GroupBox155.Size = New System.Drawing.Size(412, 227)
        GroupBox155.TabIndex = 60
        GroupBox155.TabStop = False
        GroupBox155.Text = "特殊退水设定"
        Button543.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button543.Location = New System.Drawing.Point(339, 143)
        Button543.Name = "Button543"
        Button543.Size = New System.Drawing.Size(64, 20)
        Button543.TabIndex = 95
        Button543.Text = "清空列表"
        Button543.UseVisualStyleBackColor = True
        Button544.Location = New System.Drawing.Point(273, 197)
        Button544.Name = "Button544"
        Button544.Size = New System.Drawing.Size(41, 25)
        Button544.TabIndex = 94
        Button544.Text = "添加"
        Button544.UseVisualStyleBackColor = True
        Button545.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button545.Location = New System.Drawing.Point(339, 197)
        Button545.Name = "Button545"
        Button545.Size = New System.Drawing.Size(65, 25)
        Button545.TabIndex = 93
        Button545.Text = "奖金测试"
        Button545.UseVisualStyleBackColor = True
        CheckBox220.AutoSize = True
        CheckBox220.Location = New System.Drawing.Point(6, 201)
        CheckBox220.Name = "CheckBox220"
        CheckBox220.Size = New System.Drawing.Size(48, 16)
        CheckBox220.TabIndex = 51
        CheckBox220.Text = "允许"
        CheckBox220.UseVisualStyleBackColor = True
        CheckBox221.AutoSize = True
        CheckBox221.Location = New System.Drawing.Point(54, 201)
        CheckBox221.Name = "CheckBox221"
        CheckBox221.Size = New System.Drawing.Size(48, 16)
        CheckBox221.TabIndex = 50
        CheckBox221.Text = "取消"
        CheckBox221.UseVisualStyleBackColor = True
        ComboBox96.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox96.FormattingEnabled = True
        ComboBox96.Items.AddRange(New Object() {"<=", ">=", "=", "<", ">", "不等于", "区内", "区外", "只能", "不包含", "包含", "必含其一", "必含其二", "必含其三"})
        ComboBox96.Location = New System.Drawing.Point(323, 28)
        ComboBox96.Name = "ComboBox96"
        ComboBox96.Size = New System.Drawing.Size(48, 20)
        ComboBox96.TabIndex = 40
        TextBox166.BackColor = System.Drawing.Color.LightYellow
        TextBox166.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox166.Location = New System.Drawing.Point(238, 28)
        TextBox166.Multiline = True
        TextBox166.Name = "TextBox166"
        TextBox166.Size = New System.Drawing.Size(68, 21)
        TextBox166.TabIndex = 6
        Label632.AutoSize = True
        Label632.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label632.Location = New System.Drawing.Point(209, 32)
        Label632.Name = "Label632"
        Label632.Size = New System.Drawing.Size(29, 12)
        Label632.TabIndex = 38
        Label632.Text = "界面:"
        TextBox167.BackColor = System.Drawing.Color.LightYellow
        TextBox167.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox167.Location = New System.Drawing.Point(141, 28)
        TextBox167.Multiline = True
        TextBox167.Name = "TextBox167"
        TextBox167.Size = New System.Drawing.Size(68, 21)
        TextBox167.TabIndex = 5
        Label633.AutoSize = True
        Label633.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label633.Location = New System.Drawing.Point(112, 32)
        Label633.Name = "Label633"
        Label633.Size = New System.Drawing.Size(29, 12)
        Label633.TabIndex = 36
        Label633.Text = "标题:"
        Label634.AutoSize = True
        Label634.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label634.Location = New System.Drawing.Point(174, 203)
        Label634.Name = "Label634"
        Label634.Size = New System.Drawing.Size(11, 12)
        Label634.TabIndex = 35
        Label634.Text = "/"
        NumericUpDown346.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        NumericUpDown346.ForeColor = System.Drawing.SystemColors.ControlText
        NumericUpDown346.Location = New System.Drawing.Point(185, 199)
        NumericUpDown346.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumericUpDown346.Name = "NumericUpDown346"
        NumericUpDown346.Size = New System.Drawing.Size(43, 21)
        NumericUpDown346.TabIndex = 34
        NumericUpDown347.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        NumericUpDown347.ForeColor = System.Drawing.SystemColors.ControlText
        NumericUpDown347.Location = New System.Drawing.Point(131, 199)
        NumericUpDown347.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumericUpDown347.Name = "NumericUpDown347"
        NumericUpDown347.Size = New System.Drawing.Size(43, 21)
        NumericUpDown347.TabIndex = 33
        Label635.AutoSize = True
        Label635.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label635.Location = New System.Drawing.Point(306, 32)
        Label635.Name = "Label635"
        Label635.Size = New System.Drawing.Size(17, 12)
        Label635.TabIndex = 29
        Label635.Text = "赔"
        TextBox168.BackColor = System.Drawing.Color.LightYellow
        TextBox168.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox168.Location = New System.Drawing.Point(44, 28)
        TextBox168.Multiline = True
        TextBox168.Name = "TextBox168"
        TextBox168.Size = New System.Drawing.Size(68, 21)
        TextBox168.TabIndex = 4
        Label636.AutoSize = True
        Label636.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label636.Location = New System.Drawing.Point(15, 32)
        Label636.Name = "Label636"
        Label636.Size = New System.Drawing.Size(29, 12)
        Label636.TabIndex = 27
        Label636.Text = "退水:"
        Label637.AutoSize = True
        Label637.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label637.Location = New System.Drawing.Point(102, 203)
        Label637.Name = "Label637"
        Label637.Size = New System.Drawing.Size(29, 12)
        Label637.TabIndex = 26
        Label637.Text = "取消"
        Button546.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button546.Location = New System.Drawing.Point(339, 123)
        Button546.Name = "Button546"
        Button546.Size = New System.Drawing.Size(50, 20)
        Button546.TabIndex = 12
        Button546.Text = "删除"
        Button546.UseVisualStyleBackColor = True
        DataGridView26.AllowUserToAddRows = False
        DataGridView26.AllowUserToDeleteRows = False
        DataGridView26.AllowUserToResizeColumns = False
        DataGridView26.AllowUserToResizeRows = False
        DataGridView26.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridView26.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle155.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle155.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle155.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle155.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle155.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle155.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle155.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView26.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle155
        DataGridView26.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView26.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn112, DataGridViewTextBoxColumn113, DataGridViewCheckBoxColumn49})
        DataGridViewCellStyle156.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle156.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle156.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle156.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle156.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle156.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle156.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView26.DefaultCellStyle = DataGridViewCellStyle156
        DataGridView26.EnableHeadersVisualStyles = False
        DataGridView26.Location = New System.Drawing.Point(6, 63)
        DataGridView26.Name = "DataGridView26"
        DataGridViewCellStyle157.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle157.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle157.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle157.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle157.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle157.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle157.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView26.RowHeadersDefaultCellStyle = DataGridViewCellStyle157
        DataGridView26.RowHeadersVisible = False
        DataGridViewCellStyle158.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle158.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle158.SelectionForeColor = System.Drawing.Color.Blue
        DataGridView26.RowsDefaultCellStyle = DataGridViewCellStyle158
        DataGridView26.RowTemplate.Height = 18
        DataGridView26.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridView26.Size = New System.Drawing.Size(329, 125)
        DataGridView26.TabIndex = 11
        DataGridViewTextBoxColumn112.FillWeight = 140.3509!
        DataGridViewTextBoxColumn112.HeaderText = "界面"
        DataGridViewTextBoxColumn112.Name = "界面"
        DataGridViewTextBoxColumn112.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn113.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewTextBoxColumn113.FillWeight = 82.46239!
        DataGridViewTextBoxColumn113.HeaderText = "最低值"
        DataGridViewTextBoxColumn113.Name = "退水"
        DataGridViewTextBoxColumn113.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn113.Width = 59
        DataGridViewCheckBoxColumn49.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCheckBoxColumn49.FillWeight = 84.28545!
        DataGridViewCheckBoxColumn49.HeaderText = "取消"
        DataGridViewCheckBoxColumn49.Name = "赔"
        DataGridViewCheckBoxColumn49.Width = 35
        Button547.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button547.Location = New System.Drawing.Point(339, 103)
        Button547.Name = "Button547"
        Button547.Size = New System.Drawing.Size(50, 20)
        Button547.TabIndex = 3
        Button547.Text = "修改"
        Button547.UseVisualStyleBackColor = True
        Button548.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button548.Location = New System.Drawing.Point(339, 83)
        Button548.Name = "Button548"
        Button548.Size = New System.Drawing.Size(50, 20)
        Button548.TabIndex = 2
        Button548.Text = "插入"
        Button548.UseVisualStyleBackColor = True
        Button549.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button549.Location = New System.Drawing.Point(339, 63)
        Button549.Name = "Button549"
        Button549.Size = New System.Drawing.Size(50, 20)
        Button549.TabIndex = 1
        Button549.Text = "添加"
        Button549.UseVisualStyleBackColor = True
        GroupBox156.Controls.Add(Button550)
        GroupBox156.Controls.Add(Button551)
        GroupBox156.Controls.Add(Button552)
        GroupBox156.Controls.Add(CheckBox222)
        GroupBox156.Controls.Add(CheckBox223)
        GroupBox156.Controls.Add(ComboBox97)
        GroupBox156.Controls.Add(TextBox169)
        GroupBox156.Controls.Add(Label638)
        GroupBox156.Controls.Add(TextBox170)
        GroupBox156.Controls.Add(Label639)
        GroupBox156.Controls.Add(Label640)
        GroupBox156.Controls.Add(NumericUpDown348)
        GroupBox156.Controls.Add(NumericUpDown349)
        GroupBox156.Controls.Add(Label641)
        GroupBox156.Controls.Add(TextBox171)
        GroupBox156.Controls.Add(Label642)
        GroupBox156.Controls.Add(Label643)
        GroupBox156.Controls.Add(Button553)
        GroupBox156.Controls.Add(DataGridView27)
        GroupBox156.Controls.Add(Button554)
        GroupBox156.Controls.Add(Button555)
        GroupBox156.Controls.Add(Button556)
        GroupBox156.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        GroupBox156.Location = New System.Drawing.Point(16, 302)
        GroupBox156.Name = "GroupBox156"
        GroupBox156.Size = New System.Drawing.Size(412, 227)
        GroupBox156.TabIndex = 59
        GroupBox156.TabStop = False
        GroupBox156.Text = "号码概率占用退水设定"
        Button550.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button550.Location = New System.Drawing.Point(338, 143)
        Button550.Name = "Button550"
        Button550.Size = New System.Drawing.Size(64, 20)
        Button550.TabIndex = 95
        Button550.Text = "清空列表"
        Button550.UseVisualStyleBackColor = True
        Button551.Location = New System.Drawing.Point(273, 196)
        Button551.Name = "Button551"
        Button551.Size = New System.Drawing.Size(41, 25)
        Button551.TabIndex = 94
        Button551.Text = "添加"
        Button551.UseVisualStyleBackColor = True
        Button552.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button552.Location = New System.Drawing.Point(338, 196)
        Button552.Name = "Button552"
        Button552.Size = New System.Drawing.Size(65, 25)
        Button552.TabIndex = 93
        Button552.Text = "奖金测试"
        Button552.UseVisualStyleBackColor = True
        CheckBox222.AutoSize = True
        CheckBox222.Location = New System.Drawing.Point(6, 201)
        CheckBox222.Name = "CheckBox222"
        CheckBox222.Size = New System.Drawing.Size(48, 16)
        CheckBox222.TabIndex = 51
        CheckBox222.Text = "允许"
        CheckBox222.UseVisualStyleBackColor = True
        CheckBox223.AutoSize = True
        CheckBox223.Location = New System.Drawing.Point(54, 201)
        CheckBox223.Name = "CheckBox223"
        CheckBox223.Size = New System.Drawing.Size(48, 16)
        CheckBox223.TabIndex = 50
        CheckBox223.Text = "取消"
        CheckBox223.UseVisualStyleBackColor = True
        ComboBox97.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox97.FormattingEnabled = True
        ComboBox97.Items.AddRange(New Object() {"<=", ">=", "=", "<", ">", "不等于", "区内", "区外", "只能", "不包含", "包含", "必含其一", "必含其二", "必含其三"})
        ComboBox97.Location = New System.Drawing.Point(320, 28)
        ComboBox97.Name = "ComboBox97"
        ComboBox97.Size = New System.Drawing.Size(48, 20)
        ComboBox97.TabIndex = 40
        TextBox169.BackColor = System.Drawing.Color.LightYellow
        TextBox169.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox169.Location = New System.Drawing.Point(228, 28)
        TextBox169.Multiline = True
        TextBox169.Name = "TextBox169"
        TextBox169.Size = New System.Drawing.Size(68, 21)
        TextBox169.TabIndex = 6
        Label638.AutoSize = True
        Label638.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label638.Location = New System.Drawing.Point(199, 32)
        Label638.Name = "Label638"
        Label638.Size = New System.Drawing.Size(29, 12)
        Label638.TabIndex = 38
        Label638.Text = "界面:"
        TextBox170.BackColor = System.Drawing.Color.LightYellow
        TextBox170.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox170.Location = New System.Drawing.Point(131, 28)
        TextBox170.Multiline = True
        TextBox170.Name = "TextBox170"
        TextBox170.Size = New System.Drawing.Size(68, 21)
        TextBox170.TabIndex = 5
        Label639.AutoSize = True
        Label639.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label639.Location = New System.Drawing.Point(102, 32)
        Label639.Name = "Label639"
        Label639.Size = New System.Drawing.Size(29, 12)
        Label639.TabIndex = 36
        Label639.Text = "标题:"
        Label640.AutoSize = True
        Label640.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label640.Location = New System.Drawing.Point(174, 203)
        Label640.Name = "Label640"
        Label640.Size = New System.Drawing.Size(11, 12)
        Label640.TabIndex = 35
        Label640.Text = "/"
        NumericUpDown348.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        NumericUpDown348.ForeColor = System.Drawing.SystemColors.ControlText
        NumericUpDown348.Location = New System.Drawing.Point(185, 199)
        NumericUpDown348.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumericUpDown348.Name = "NumericUpDown348"
        NumericUpDown348.Size = New System.Drawing.Size(43, 21)
        NumericUpDown348.TabIndex = 34
        NumericUpDown349.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        NumericUpDown349.ForeColor = System.Drawing.SystemColors.ControlText
        NumericUpDown349.Location = New System.Drawing.Point(131, 199)
        NumericUpDown349.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumericUpDown349.Name = "NumericUpDown349"
        NumericUpDown349.Size = New System.Drawing.Size(43, 21)
        NumericUpDown349.TabIndex = 33
        Label641.AutoSize = True
        Label641.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label641.Location = New System.Drawing.Point(303, 32)
        Label641.Name = "Label641"
        Label641.Size = New System.Drawing.Size(17, 12)
        Label641.TabIndex = 29
        Label641.Text = "赔"
        TextBox171.BackColor = System.Drawing.Color.LightYellow
        TextBox171.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
    End Sub
End Class
