Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是窗体设计器所必需的
    '可以使用窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label203.Location = New System.Drawing.Point(102, 112)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(11, 12)
        Me.Label203.TabIndex = 50
        Me.Label203.Text = "-"
        '
        'NumericUpDown72
        '
        Me.NumericUpDown72.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown72.Location = New System.Drawing.Point(113, 108)
        Me.NumericUpDown72.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown72.Name = "NumericUpDown72"
        Me.NumericUpDown72.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown72.TabIndex = 49
        '
        'NumericUpDown73
        '
        Me.NumericUpDown73.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown73.Location = New System.Drawing.Point(59, 108)
        Me.NumericUpDown73.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown73.Name = "NumericUpDown73"
        Me.NumericUpDown73.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown73.TabIndex = 48
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(6, 112)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(53, 12)
        Me.Label205.TabIndex = 47
        Me.Label205.Text = "赔率最大"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label206.Location = New System.Drawing.Point(13, 20)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(29, 12)
        Me.Label206.TabIndex = 39
        Me.Label206.Text = "范围"
        '
        'dgv多组两码差进位段组
        '
        Me.dgv多组两码差进位段组.AllowUserToAddRows = False
        Me.dgv多组两码差进位段组.AllowUserToDeleteRows = False
        Me.dgv多组两码差进位段组.AllowUserToResizeColumns = False
        Me.dgv多组两码差进位段组.AllowUserToResizeRows = False
        Me.dgv多组两码差进位段组.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgv多组两码差进位段组.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码差进位段组.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dgv多组两码差进位段组.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码差进位段组.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewCheckBoxColumn19})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组两码差进位段组.DefaultCellStyle = DataGridViewCellStyle12
        Me.dgv多组两码差进位段组.EnableHeadersVisualStyles = False
        Me.dgv多组两码差进位段组.Location = New System.Drawing.Point(7, 43)
        Me.dgv多组两码差进位段组.Name = "dgv多组两码差进位段组"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码差进位段组.RowHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.dgv多组两码差进位段组.RowHeadersVisible = False
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组两码差进位段组.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.dgv多组两码差进位段组.RowTemplate.Height = 18
        Me.dgv多组两码差进位段组.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码差进位段组.Size = New System.Drawing.Size(280, 62)
        Me.dgv多组两码差进位段组.TabIndex = 37
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn18.FillWeight = 213.0571!
        Me.DataGridViewTextBoxColumn18.HeaderText = "范围"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "差"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn19.Width = 23
        '
        'DataGridViewCheckBoxColumn19
        '
        Me.DataGridViewCheckBoxColumn19.FillWeight = 11.57919!
        Me.DataGridViewCheckBoxColumn19.HeaderText = "单式"
        Me.DataGridViewCheckBoxColumn19.Name = "DataGridViewCheckBoxColumn19"
        Me.DataGridViewCheckBoxColumn19.Width = 35
        '
        'Button23
        '
        Me.Button23.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button23.Location = New System.Drawing.Point(292, 98)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(50, 20)
        Me.Button23.TabIndex = 12
        Me.Button23.Text = "删行"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button24.Location = New System.Drawing.Point(292, 78)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(50, 20)
        Me.Button24.TabIndex = 3
        Me.Button24.Text = "加选"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button25.Location = New System.Drawing.Point(292, 58)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(50, 20)
        Me.Button25.TabIndex = 2
        Me.Button25.Text = "加入"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button57.Location = New System.Drawing.Point(292, 38)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(50, 20)
        Me.Button57.TabIndex = 1
        Me.Button57.Text = "全选"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'GroupBox51
        '
        Me.GroupBox51.Controls.Add(Me.Button440)
        Me.GroupBox51.Controls.Add(Me.Button200)
        Me.GroupBox51.Controls.Add(Me.Button177)
        Me.GroupBox51.Controls.Add(Me.ComboBox16)
        Me.GroupBox51.Controls.Add(Me.Label123)
        Me.GroupBox51.Controls.Add(Me.TextBox70)
        Me.GroupBox51.Controls.Add(Me.Label124)
        Me.GroupBox51.Controls.Add(Me.TextBox71)
        Me.GroupBox51.Controls.Add(Me.Label125)
        Me.GroupBox51.Controls.Add(Me.TextBox72)
        Me.GroupBox51.Controls.Add(Me.CheckBox115)
        Me.GroupBox51.Controls.Add(Me.CheckBox116)
        Me.GroupBox51.Controls.Add(Me.Label208)
        Me.GroupBox51.Controls.Add(Me.NumericUpDown62)
        Me.GroupBox51.Controls.Add(Me.NumericUpDown63)
        Me.GroupBox51.Controls.Add(Me.Label209)
        Me.GroupBox51.Controls.Add(Me.Label210)
        Me.GroupBox51.Controls.Add(Me.NumericUpDown64)
        Me.GroupBox51.Controls.Add(Me.NumericUpDown65)
        Me.GroupBox51.Controls.Add(Me.Label211)
        Me.GroupBox51.Controls.Add(Me.Label214)
        Me.GroupBox51.Controls.Add(Me.dgv多组两码积段组)
        Me.GroupBox51.Controls.Add(Me.Button158)
        Me.GroupBox51.Controls.Add(Me.Button159)
        Me.GroupBox51.Controls.Add(Me.Button160)
        Me.GroupBox51.Controls.Add(Me.Button161)
        Me.GroupBox51.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox51.Location = New System.Drawing.Point(373, 391)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(351, 158)
        Me.GroupBox51.TabIndex = 56
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "多组两码积段组"
        '
        'Button440
        '
        Me.Button440.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button440.Location = New System.Drawing.Point(283, 124)
        Me.Button440.Name = "Button440"
        Me.Button440.Size = New System.Drawing.Size(64, 20)
        Me.Button440.TabIndex = 96
        Me.Button440.Text = "清空重置"
        Me.Button440.UseVisualStyleBackColor = True
        '
        'Button200
        '
        Me.Button200.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button200.Location = New System.Drawing.Point(162, 130)
        Me.Button200.Name = "Button200"
        Me.Button200.Size = New System.Drawing.Size(46, 20)
        Me.Button200.TabIndex = 95
        Me.Button200.Text = "单式"
        Me.Button200.UseVisualStyleBackColor = True
        '
        'Button177
        '
        Me.Button177.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button177.Location = New System.Drawing.Point(212, 130)
        Me.Button177.Name = "Button177"
        Me.Button177.Size = New System.Drawing.Size(64, 20)
        Me.Button177.TabIndex = 94
        Me.Button177.Text = "机选一注"
        Me.Button177.UseVisualStyleBackColor = True
        '
        'ComboBox16
        '
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "和大", "和小", "和单", "和双"})
        Me.ComboBox16.Location = New System.Drawing.Point(297, 18)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox16.TabIndex = 68
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label123.Location = New System.Drawing.Point(278, 22)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(17, 12)
        Me.Label123.TabIndex = 67
        Me.Label123.Text = "差"
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox70.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox70.Location = New System.Drawing.Point(183, 17)
        Me.TextBox70.Multiline = True
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(63, 21)
        Me.TextBox70.TabIndex = 66
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label124.Location = New System.Drawing.Point(172, 21)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(11, 12)
        Me.Label124.TabIndex = 65
        Me.Label124.Text = "-"
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox71.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox71.Location = New System.Drawing.Point(109, 17)
        Me.TextBox71.Multiline = True
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(63, 21)
        Me.TextBox71.TabIndex = 64
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label125.Location = New System.Drawing.Point(98, 21)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(11, 12)
        Me.Label125.TabIndex = 63
        Me.Label125.Text = "-"
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox72.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox72.Location = New System.Drawing.Point(35, 17)
        Me.TextBox72.Multiline = True
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(63, 21)
        Me.TextBox72.TabIndex = 62
        '
        'CheckBox115
        '
        Me.CheckBox115.AutoSize = True
        Me.CheckBox115.Location = New System.Drawing.Point(162, 109)
        Me.CheckBox115.Name = "CheckBox115"
        Me.CheckBox115.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox115.TabIndex = 56
        Me.CheckBox115.Text = "不定"
        Me.CheckBox115.UseVisualStyleBackColor = True
        '
        'CheckBox116
        '
        Me.CheckBox116.AutoSize = True
        Me.CheckBox116.Location = New System.Drawing.Point(210, 109)
        Me.CheckBox116.Name = "CheckBox116"
        Me.CheckBox116.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox116.TabIndex = 55
        Me.CheckBox116.Text = "单式"
        Me.CheckBox116.UseVisualStyleBackColor = True
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label208.Location = New System.Drawing.Point(98, 135)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(11, 12)
        Me.Label208.TabIndex = 54
        Me.Label208.Text = "-"
        '
        'NumericUpDown62
        '
        Me.NumericUpDown62.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown62.Location = New System.Drawing.Point(109, 131)
        Me.NumericUpDown62.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown62.Name = "NumericUpDown62"
        Me.NumericUpDown62.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown62.TabIndex = 53
        '
        'NumericUpDown63
        '
        Me.NumericUpDown63.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown63.Location = New System.Drawing.Point(55, 131)
        Me.NumericUpDown63.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown63.Name = "NumericUpDown63"
        Me.NumericUpDown63.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown63.TabIndex = 52
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(2, 135)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(53, 12)
        Me.Label209.TabIndex = 51
        Me.Label209.Text = "赔率最小"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label210.Location = New System.Drawing.Point(98, 112)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(11, 12)
        Me.Label210.TabIndex = 50
        Me.Label210.Text = "-"
        '
        'NumericUpDown64
        '
        Me.NumericUpDown64.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown64.Location = New System.Drawing.Point(109, 108)
        Me.NumericUpDown64.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown64.Name = "NumericUpDown64"
        Me.NumericUpDown64.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown64.TabIndex = 49
        '
        'NumericUpDown65
        '
        Me.NumericUpDown65.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown65.Location = New System.Drawing.Point(55, 108)
        Me.NumericUpDown65.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown65.Name = "NumericUpDown65"
        Me.NumericUpDown65.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown65.TabIndex = 48
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(2, 112)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(53, 12)
        Me.Label211.TabIndex = 47
        Me.Label211.Text = "赔率最大"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label214.Location = New System.Drawing.Point(7, 21)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(29, 12)
        Me.Label214.TabIndex = 39
        Me.Label214.Text = "范围"
        '
        'dgv多组两码积段组
        '
        Me.dgv多组两码积段组.AllowUserToAddRows = False
        Me.dgv多组两码积段组.AllowUserToDeleteRows = False
        Me.dgv多组两码积段组.AllowUserToResizeColumns = False
        Me.dgv多组两码积段组.AllowUserToResizeRows = False
        Me.dgv多组两码积段组.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgv多组两码积段组.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码积段组.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.dgv多组两码积段组.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码积段组.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn11, Me.DataGridViewCheckBoxColumn17})
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组两码积段组.DefaultCellStyle = DataGridViewCellStyle16
        Me.dgv多组两码积段组.EnableHeadersVisualStyles = False
        Me.dgv多组两码积段组.Location = New System.Drawing.Point(7, 44)
        Me.dgv多组两码积段组.Name = "dgv多组两码积段组"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码积段组.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.dgv多组两码积段组.RowHeadersVisible = False
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组两码积段组.RowsDefaultCellStyle = DataGridViewCellStyle18
        Me.dgv多组两码积段组.RowTemplate.Height = 18
        Me.dgv多组两码积段组.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码积段组.Size = New System.Drawing.Size(280, 62)
        Me.dgv多组两码积段组.TabIndex = 37
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.FillWeight = 213.0571!
        Me.DataGridViewTextBoxColumn8.HeaderText = "范围"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "差"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn11.Width = 23
        '
        'DataGridViewCheckBoxColumn17
        '
        Me.DataGridViewCheckBoxColumn17.FillWeight = 11.57919!
        Me.DataGridViewCheckBoxColumn17.HeaderText = "单式"
        Me.DataGridViewCheckBoxColumn17.Name = "DataGridViewCheckBoxColumn17"
        Me.DataGridViewCheckBoxColumn17.Width = 35
        '
        'Button158
        '
        Me.Button158.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button158.Location = New System.Drawing.Point(297, 104)
        Me.Button158.Name = "Button158"
        Me.Button158.Size = New System.Drawing.Size(50, 20)
        Me.Button158.TabIndex = 12
        Me.Button158.Text = "删行"
        Me.Button158.UseVisualStyleBackColor = True
        '
        'Button159
        '
        Me.Button159.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button159.Location = New System.Drawing.Point(297, 84)
        Me.Button159.Name = "Button159"
        Me.Button159.Size = New System.Drawing.Size(50, 20)
        Me.Button159.TabIndex = 3
        Me.Button159.Text = "加选"
        Me.Button159.UseVisualStyleBackColor = True
        '
        'Button160
        '
        Me.Button160.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button160.Location = New System.Drawing.Point(297, 64)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(50, 20)
        Me.Button160.TabIndex = 2
        Me.Button160.Text = "加入"
        Me.Button160.UseVisualStyleBackColor = True
        '
        'Button161
        '
        Me.Button161.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button161.Location = New System.Drawing.Point(297, 44)
        Me.Button161.Name = "Button161"
        Me.Button161.Size = New System.Drawing.Size(50, 20)
        Me.Button161.TabIndex = 1
        Me.Button161.Text = "全选"
        Me.Button161.UseVisualStyleBackColor = True
        '
        'GroupBox50
        '
        Me.GroupBox50.Controls.Add(Me.Button437)
        Me.GroupBox50.Controls.Add(Me.Button198)
        Me.GroupBox50.Controls.Add(Me.Button175)
        Me.GroupBox50.Controls.Add(Me.ComboBox15)
        Me.GroupBox50.Controls.Add(Me.Label120)
        Me.GroupBox50.Controls.Add(Me.TextBox67)
        Me.GroupBox50.Controls.Add(Me.Label121)
        Me.GroupBox50.Controls.Add(Me.TextBox68)
        Me.GroupBox50.Controls.Add(Me.Label122)
        Me.GroupBox50.Controls.Add(Me.TextBox69)
        Me.GroupBox50.Controls.Add(Me.CheckBox112)
        Me.GroupBox50.Controls.Add(Me.CheckBox113)
        Me.GroupBox50.Controls.Add(Me.Label198)
        Me.GroupBox50.Controls.Add(Me.NumericUpDown36)
        Me.GroupBox50.Controls.Add(Me.NumericUpDown37)
        Me.GroupBox50.Controls.Add(Me.Label199)
        Me.GroupBox50.Controls.Add(Me.Label200)
        Me.GroupBox50.Controls.Add(Me.NumericUpDown60)
        Me.GroupBox50.Controls.Add(Me.NumericUpDown61)
        Me.GroupBox50.Controls.Add(Me.Label201)
        Me.GroupBox50.Controls.Add(Me.Label204)
        Me.GroupBox50.Controls.Add(Me.dgv多组两码差不进位段组)
        Me.GroupBox50.Controls.Add(Me.Button27)
        Me.GroupBox50.Controls.Add(Me.Button28)
        Me.GroupBox50.Controls.Add(Me.Button29)
        Me.GroupBox50.Controls.Add(Me.Button157)
        Me.GroupBox50.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox50.Location = New System.Drawing.Point(373, 228)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(351, 163)
        Me.GroupBox50.TabIndex = 55
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "多组两码差不进相位段组"
        '
        'Button437
        '
        Me.Button437.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button437.Location = New System.Drawing.Point(283, 124)
        Me.Button437.Name = "Button437"
        Me.Button437.Size = New System.Drawing.Size(64, 20)
        Me.Button437.TabIndex = 96
        Me.Button437.Text = "清空重置"
        Me.Button437.UseVisualStyleBackColor = True
        '
        'Button198
        '
        Me.Button198.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button198.Location = New System.Drawing.Point(162, 132)
        Me.Button198.Name = "Button198"
        Me.Button198.Size = New System.Drawing.Size(46, 20)
        Me.Button198.TabIndex = 95
        Me.Button198.Text = "单式"
        Me.Button198.UseVisualStyleBackColor = True
        '
        'Button175
        '
        Me.Button175.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button175.Location = New System.Drawing.Point(212, 132)
        Me.Button175.Name = "Button175"
        Me.Button175.Size = New System.Drawing.Size(64, 20)
        Me.Button175.TabIndex = 94
        Me.Button175.Text = "机选一注"
        Me.Button175.UseVisualStyleBackColor = True
        '
        'ComboBox15
        '
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "和大", "和小", "和单", "和双"})
        Me.ComboBox15.Location = New System.Drawing.Point(298, 21)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox15.TabIndex = 68
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label120.Location = New System.Drawing.Point(278, 25)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(17, 12)
        Me.Label120.TabIndex = 67
        Me.Label120.Text = "差"
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox67.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox67.Location = New System.Drawing.Point(183, 20)
        Me.TextBox67.Multiline = True
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(63, 21)
        Me.TextBox67.TabIndex = 66
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label121.Location = New System.Drawing.Point(172, 24)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(11, 12)
        Me.Label121.TabIndex = 65
        Me.Label121.Text = "-"
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox68.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox68.Location = New System.Drawing.Point(109, 20)
        Me.TextBox68.Multiline = True
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(63, 21)
        Me.TextBox68.TabIndex = 64
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label122.Location = New System.Drawing.Point(98, 24)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(11, 12)
        Me.Label122.TabIndex = 63
        Me.Label122.Text = "-"
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox69.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox69.Location = New System.Drawing.Point(35, 20)
        Me.TextBox69.Multiline = True
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(63, 21)
        Me.TextBox69.TabIndex = 62
        '
        'CheckBox112
        '
        Me.CheckBox112.AutoSize = True
        Me.CheckBox112.Location = New System.Drawing.Point(162, 110)
        Me.CheckBox112.Name = "CheckBox112"
        Me.CheckBox112.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox112.TabIndex = 56
        Me.CheckBox112.Text = "不定"
        Me.CheckBox112.UseVisualStyleBackColor = True
        '
        'CheckBox113
        '
        Me.CheckBox113.AutoSize = True
        Me.CheckBox113.Location = New System.Drawing.Point(210, 110)
        Me.CheckBox113.Name = "CheckBox113"
        Me.CheckBox113.Size = New System.Drawing.Size(48, 16)
    End Sub

End Class
