Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart21()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'CheckBox92
        '
        Me.CheckBox92.Location = New System.Drawing.Point(210, 206)
        Me.CheckBox92.Name = "CheckBox92"
        Me.CheckBox92.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox92.TabIndex = 47
        Me.CheckBox92.Text = "0和3"
        Me.CheckBox92.UseVisualStyleBackColor = True
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label158.Location = New System.Drawing.Point(102, 208)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(11, 12)
        Me.Label158.TabIndex = 46
        Me.Label158.Text = "~"
        '
        'NumericUpDown40
        '
        Me.NumericUpDown40.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown40.Location = New System.Drawing.Point(113, 204)
        Me.NumericUpDown40.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown40.TabIndex = 45
        '
        'NumericUpDown41
        '
        Me.NumericUpDown41.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown41.Location = New System.Drawing.Point(59, 204)
        Me.NumericUpDown41.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown41.TabIndex = 44
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(6, 208)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(53, 12)
        Me.Label159.TabIndex = 43
        Me.Label159.Text = "进位范围"
        '
        'ComboBox36
        '
        Me.ComboBox36.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "10", "11", "12", "20", "21", "22", "13", "14", "15", "16", "17", "23", "24", "25", "26", "27", "34", "35", "36", "37", "45", "46", "56", "40", "41", "42", "43", "44", "47", "50", "51", "52", "53", "54", "55", "57", "60", "61", "62", "63", "64", "65", "66", "67", "70", "71", "72", "73", "74", "75", "76", "77", "160", "161", "162", "163", "164", "165", "166", "167", "170", "171", "172", "173", "174", "175", "176", "177", "260", "261", "262", "263", "264", "265", "266", "267", "270", "271", "272", "273", "274", "275", "276", "277", "360", "361", "362", "363", "364", "365", "366", "367", "370", "371", "372", "373", "374", "375", "376", "377", "460", "461", "462", "463", "464", "465", "466", "467", "470", "471", "472", "473", "474", "475", "476", "477", "560", "561", "562"})
        Me.ComboBox36.Location = New System.Drawing.Point(229, 30)
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(64, 20)
        Me.ComboBox36.TabIndex = 42
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label160.Location = New System.Drawing.Point(212, 34)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(17, 12)
        Me.Label160.TabIndex = 41
        Me.Label160.Text = "结"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label161.Location = New System.Drawing.Point(102, 183)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(11, 12)
        Me.Label161.TabIndex = 35
        Me.Label161.Text = "~"
        '
        'NumericUpDown42
        '
        Me.NumericUpDown42.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown42.Location = New System.Drawing.Point(113, 179)
        Me.NumericUpDown42.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown42.TabIndex = 34
        '
        'NumericUpDown43
        '
        Me.NumericUpDown43.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown43.Location = New System.Drawing.Point(59, 179)
        Me.NumericUpDown43.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown43.TabIndex = 33
        '
        'TextBox91
        '
        Me.TextBox91.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox91.Location = New System.Drawing.Point(140, 30)
        Me.TextBox91.Multiline = True
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(72, 21)
        Me.TextBox91.TabIndex = 28
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(99, 34)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(41, 12)
        Me.Label162.TabIndex = 27
        Me.Label162.Text = "进位码"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(6, 183)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(53, 12)
        Me.Label163.TabIndex = 26
        Me.Label163.Text = "进位范围"
        '
        'Button132
        '
        Me.Button132.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button132.Location = New System.Drawing.Point(300, 123)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(50, 20)
        Me.Button132.TabIndex = 12
        Me.Button132.Text = "反选"
        Me.Button132.UseVisualStyleBackColor = True
        '
        'dgv多组两码差进位
        '
        Me.dgv多组两码差进位.AllowUserToAddRows = False
        Me.dgv多组两码差进位.AllowUserToDeleteRows = False
        Me.dgv多组两码差进位.AllowUserToResizeColumns = False
        Me.dgv多组两码差进位.AllowUserToResizeRows = False
        Me.dgv多组两码差进位.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle66.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle66.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle66.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle66.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle66.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle66.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码差进位.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle66
        Me.dgv多组两码差进位.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码差进位.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewCheckBoxColumn13})
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle67.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle67.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle67.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle67.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle67.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle67.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组两码差进位.DefaultCellStyle = DataGridViewCellStyle67
        Me.dgv多组两码差进位.EnableHeadersVisualStyles = False
        Me.dgv多组两码差进位.Location = New System.Drawing.Point(6, 63)
        Me.dgv多组两码差进位.Name = "dgv多组两码差进位"
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle68.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle68.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle68.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle68.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle68.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle68.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码差进位.RowHeadersDefaultCellStyle = DataGridViewCellStyle68
        Me.dgv多组两码差进位.RowHeadersVisible = False
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle69.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle69.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组两码差进位.RowsDefaultCellStyle = DataGridViewCellStyle69
        Me.dgv多组两码差进位.RowTemplate.Height = 18
        Me.dgv多组两码差进位.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码差进位.Size = New System.Drawing.Size(287, 110)
        Me.dgv多组两码差进位.TabIndex = 11
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn41.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn41.HeaderText = "进位码"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn42.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn42.HeaderText = "进位码"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn13
        '
        Me.DataGridViewCheckBoxColumn13.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn13.HeaderText = "0和3"
        Me.DataGridViewCheckBoxColumn13.Name = "DataGridViewCheckBoxColumn13"
        Me.DataGridViewCheckBoxColumn13.Width = 50
        '
        'Button133
        '
        Me.Button133.Location = New System.Drawing.Point(300, 103)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(50, 20)
        Me.Button133.TabIndex = 3
        Me.Button133.Text = "全清"
        Me.Button133.UseVisualStyleBackColor = True
        '
        'Button134
        '
        Me.Button134.Location = New System.Drawing.Point(300, 83)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(50, 20)
        Me.Button134.TabIndex = 2
        Me.Button134.Text = "全选"
        Me.Button134.UseVisualStyleBackColor = True
        '
        'Button135
        '
        Me.Button135.Location = New System.Drawing.Point(300, 63)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(50, 20)
        Me.Button135.TabIndex = 1
        Me.Button135.Text = "行结"
        Me.Button135.UseVisualStyleBackColor = True
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.Button427)
        Me.GroupBox41.Controls.Add(Me.Button187)
        Me.GroupBox41.Controls.Add(Me.Button74)
        Me.GroupBox41.Controls.Add(Me.CheckBox87)
        Me.GroupBox41.Controls.Add(Me.CheckBox88)
        Me.GroupBox41.Controls.Add(Me.CheckBox89)
        Me.GroupBox41.Controls.Add(Me.Label151)
        Me.GroupBox41.Controls.Add(Me.NumericUpDown34)
        Me.GroupBox41.Controls.Add(Me.NumericUpDown35)
        Me.GroupBox41.Controls.Add(Me.Label152)
        Me.GroupBox41.Controls.Add(Me.ComboBox34)
        Me.GroupBox41.Controls.Add(Me.Label153)
        Me.GroupBox41.Controls.Add(Me.Label154)
        Me.GroupBox41.Controls.Add(Me.NumericUpDown38)
        Me.GroupBox41.Controls.Add(Me.NumericUpDown39)
        Me.GroupBox41.Controls.Add(Me.TextBox90)
        Me.GroupBox41.Controls.Add(Me.Label155)
        Me.GroupBox41.Controls.Add(Me.Label156)
        Me.GroupBox41.Controls.Add(Me.Button128)
        Me.GroupBox41.Controls.Add(Me.dgv多组两码差不进位)
        Me.GroupBox41.Controls.Add(Me.Button129)
        Me.GroupBox41.Controls.Add(Me.Button130)
        Me.GroupBox41.Controls.Add(Me.Button131)
        Me.GroupBox41.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox41.Location = New System.Drawing.Point(16, 68)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(367, 228)
        Me.GroupBox41.TabIndex = 52
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "多组两码差不进位"
        '
        'Button427
        '
        Me.Button427.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button427.Location = New System.Drawing.Point(300, 143)
        Me.Button427.Name = "Button427"
        Me.Button427.Size = New System.Drawing.Size(64, 20)
        Me.Button427.TabIndex = 95
        Me.Button427.Text = "在线找码"
        Me.Button427.UseVisualStyleBackColor = True
        '
        'Button187
        '
        Me.Button187.Location = New System.Drawing.Point(238, 176)
        Me.Button187.Name = "Button187"
        Me.Button187.Size = New System.Drawing.Size(41, 25)
        Me.Button187.TabIndex = 94
        Me.Button187.Text = "M+1"
        Me.Button187.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button74.Location = New System.Drawing.Point(285, 176)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(65, 25)
        Me.Button74.TabIndex = 93
        Me.Button74.Text = "生成范围"
        Me.Button74.UseVisualStyleBackColor = True
        '
        'CheckBox87
        '
        Me.CheckBox87.AutoSize = True
        Me.CheckBox87.Location = New System.Drawing.Point(258, 204)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox87.TabIndex = 49
        Me.CheckBox87.Text = "A+B"
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'CheckBox88
        '
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.Location = New System.Drawing.Point(162, 204)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox88.TabIndex = 48
        Me.CheckBox88.Text = "A-B"
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'CheckBox89
        '
        Me.CheckBox89.AutoSize = True
        Me.CheckBox89.Location = New System.Drawing.Point(210, 204)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox89.TabIndex = 47
        Me.CheckBox89.Text = "0和3"
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label151.Location = New System.Drawing.Point(102, 206)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(11, 12)
        Me.Label151.TabIndex = 46
        Me.Label151.Text = "~"
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown34.Location = New System.Drawing.Point(113, 202)
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown34.TabIndex = 45
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown35.Location = New System.Drawing.Point(59, 202)
        Me.NumericUpDown35.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown35.TabIndex = 44
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(6, 206)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(53, 12)
        Me.Label152.TabIndex = 43
        Me.Label152.Text = "进位范围"
        '
        'ComboBox34
        '
        Me.ComboBox34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Items.AddRange(New Object() {"00", "01", "02", "03", "10", "11", "12", "13", "14", "23", "46", "56", "43", "60"})
        Me.ComboBox34.Location = New System.Drawing.Point(229, 30)
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(64, 20)
        Me.ComboBox34.TabIndex = 42
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label153.Location = New System.Drawing.Point(212, 34)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(17, 12)
        Me.Label153.TabIndex = 41
        Me.Label153.Text = "结"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label154.Location = New System.Drawing.Point(102, 183)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(11, 12)
        Me.Label154.TabIndex = 35
        Me.Label154.Text = "~"
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown38.Location = New System.Drawing.Point(113, 179)
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown38.TabIndex = 34
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown39.Location = New System.Drawing.Point(59, 179)
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown39.TabIndex = 33
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox90.Location = New System.Drawing.Point(140, 30)
        Me.TextBox90.Multiline = True
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(72, 21)
        Me.TextBox90.TabIndex = 28
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(99, 34)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(41, 12)
        Me.Label155.TabIndex = 27
        Me.Label155.Text = "进位码"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(6, 183)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(53, 12)
        Me.Label156.TabIndex = 26
        Me.Label156.Text = "进位范围"
        '
        'Button128
        '
        Me.Button128.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button128.Location = New System.Drawing.Point(300, 123)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(50, 20)
        Me.Button128.TabIndex = 12
        Me.Button128.Text = "反选"
        Me.Button128.UseVisualStyleBackColor = True
        '
        'dgv多组两码差不进位
        '
        Me.dgv多组两码差不进位.AllowUserToAddRows = False
        Me.dgv多组两码差不进位.AllowUserToDeleteRows = False
        Me.dgv多组两码差不进位.AllowUserToResizeColumns = False
        Me.dgv多组两码差不进位.AllowUserToResizeRows = False
        Me.dgv多组两码差不进位.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle70.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle70.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle70.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle70.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle70.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle70.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码差不进位.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle70
        Me.dgv多组两码差不进位.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码差不进位.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewCheckBoxColumn12})
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle71.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle71.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle71.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle71.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle71.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle71.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组两码差不进位.DefaultCellStyle = DataGridViewCellStyle71
        Me.dgv多组两码差不进位.EnableHeadersVisualStyles = False
        Me.dgv多组两码差不进位.Location = New System.Drawing.Point(6, 63)
        Me.dgv多组两码差不进位.Name = "dgv多组两码差不进位"
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle72.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle72.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle72.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle72.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle72.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle72.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码差不进位.RowHeadersDefaultCellStyle = DataGridViewCellStyle72
        Me.dgv多组两码差不进位.RowHeadersVisible = False
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle73.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle73.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组两码差不进位.RowsDefaultCellStyle = DataGridViewCellStyle73
        Me.dgv多组两码差不进位.RowTemplate.Height = 18
        Me.dgv多组两码差不进位.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码差不进位.Size = New System.Drawing.Size(287, 110)
        Me.dgv多组两码差不进位.TabIndex = 11
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn38.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn38.HeaderText = "进位码"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn39.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn39.HeaderText = "进位码"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn12
        '
        Me.DataGridViewCheckBoxColumn12.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn12.HeaderText = "0和3"
        Me.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        Me.DataGridViewCheckBoxColumn12.Width = 50
        '
        'Button129
        '
        Me.Button129.Location = New System.Drawing.Point(300, 103)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(50, 20)
        Me.Button129.TabIndex = 3
        Me.Button129.Text = "全清"
        Me.Button129.UseVisualStyleBackColor = True
        '
        'Button130
        '
        Me.Button130.Location = New System.Drawing.Point(300, 83)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(50, 20)
        Me.Button130.TabIndex = 2
        Me.Button130.Text = "全选"
        Me.Button130.UseVisualStyleBackColor = True
        '
        'Button131
        '
        Me.Button131.Location = New System.Drawing.Point(300, 63)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(50, 20)
        Me.Button131.TabIndex = 1
        Me.Button131.Text = "行结"
        Me.Button131.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.CheckBox72)
        Me.GroupBox31.Controls.Add(Me.ComboBox13)
        Me.GroupBox31.Controls.Add(Me.ComboBox14)
        Me.GroupBox31.Controls.Add(Me.Button52)
        Me.GroupBox31.Controls.Add(Me.RadioButton99)
        Me.GroupBox31.Controls.Add(Me.RadioButton100)
        Me.GroupBox31.Controls.Add(Me.Label68)
        Me.GroupBox31.Controls.Add(Me.Label69)

    End Sub

End Class
