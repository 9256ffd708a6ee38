Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart62()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        TextBox171.Location = New System.Drawing.Point(34, 28)
        TextBox171.Multiline = True
        TextBox171.Name = "TextBox171"
        TextBox171.Size = New System.Drawing.Size(68, 21)
        TextBox171.TabIndex = 4
        Label642.AutoSize = True
        Label642.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label642.Location = New System.Drawing.Point(5, 32)
        Label642.Name = "Label642"
        Label642.Size = New System.Drawing.Size(29, 12)
        Label642.TabIndex = 27
        Label642.Text = "期号:"
        Label643.AutoSize = True
        Label643.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label643.Location = New System.Drawing.Point(102, 203)
        Label643.Name = "Label643"
        Label643.Size = New System.Drawing.Size(29, 12)
        Label643.TabIndex = 26
        Label643.Text = "选择"
        Button553.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button553.Location = New System.Drawing.Point(338, 123)
        Button553.Name = "Button553"
        Button553.Size = New System.Drawing.Size(50, 20)
        Button553.TabIndex = 12
        Button553.Text = "清空"
        Button553.UseVisualStyleBackColor = True
        DataGridView27.AllowUserToAddRows = False
        DataGridView27.AllowUserToDeleteRows = False
        DataGridView27.AllowUserToResizeColumns = False
        DataGridView27.AllowUserToResizeRows = False
        DataGridView27.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        DataGridView27.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView27.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        DataGridView27.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView27.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn114, DataGridViewTextBoxColumn115, DataGridViewCheckBoxColumn50})
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView27.DefaultCellStyle = DataGridViewCellStyle38
        DataGridView27.EnableHeadersVisualStyles = False
        DataGridView27.Location = New System.Drawing.Point(6, 63)
        DataGridView27.Name = "DataGridView27"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView27.RowHeadersDefaultCellStyle = DataGridViewCellStyle39
        DataGridView27.RowHeadersVisible = False
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.Color.Blue
        DataGridView27.RowsDefaultCellStyle = DataGridViewCellStyle40
        DataGridView27.RowTemplate.Height = 18
        DataGridView27.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        DataGridView27.Size = New System.Drawing.Size(326, 125)
        DataGridView27.TabIndex = 11
        DataGridViewTextBoxColumn114.FillWeight = 140.3509!
        DataGridViewTextBoxColumn114.HeaderText = "编号"
        DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        DataGridViewTextBoxColumn114.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn115.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewTextBoxColumn115.FillWeight = 82.46239!
        DataGridViewTextBoxColumn115.HeaderText = "名称"
        DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        DataGridViewTextBoxColumn115.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewTextBoxColumn115.Width = 59
        DataGridViewCheckBoxColumn50.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCheckBoxColumn50.FillWeight = 84.28545!
        DataGridViewCheckBoxColumn50.HeaderText = "选择"
        DataGridViewCheckBoxColumn50.Name = "DataGridViewCheckBoxColumn50"
        DataGridViewCheckBoxColumn50.Width = 35
        Button554.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button554.Location = New System.Drawing.Point(338, 103)
        Button554.Name = "Button554"
        Button554.Size = New System.Drawing.Size(50, 20)
        Button554.TabIndex = 3
        Button554.Text = "刷新"
        Button554.UseVisualStyleBackColor = True
        Button555.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button555.Location = New System.Drawing.Point(338, 83)
        Button555.Name = "Button555"
        Button555.Size = New System.Drawing.Size(50, 20)
        Button555.TabIndex = 2
        Button555.Text = "全删"
        Button555.UseVisualStyleBackColor = True
        Button556.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button556.Location = New System.Drawing.Point(338, 63)
        Button556.Name = "Button556"
        Button556.Size = New System.Drawing.Size(50, 20)
        Button556.TabIndex = 1
        Button556.Text = "全选"
        Button556.UseVisualStyleBackColor = True
        GroupBox153.Controls.Add(CheckBox216)
        GroupBox153.Controls.Add(ComboBox93)
        GroupBox153.Controls.Add(ComboBox94)
        GroupBox153.Controls.Add(Button535)
        GroupBox153.Controls.Add(RadioButton158)
        GroupBox153.Controls.Add(RadioButton159)
        GroupBox153.Controls.Add(Label624)
        GroupBox153.Controls.Add(Label625)
        GroupBox153.Location = New System.Drawing.Point(16, 6)
        GroupBox153.Name = "GroupBox153"
        GroupBox153.Size = New System.Drawing.Size(747, 50)
        GroupBox153.TabIndex = 57
        GroupBox153.TabStop = False
        GroupBox153.Text = "XY复式"
        CheckBox216.AutoSize = True
        CheckBox216.Location = New System.Drawing.Point(238, 21)
        CheckBox216.Name = "CheckBox216"
        CheckBox216.Size = New System.Drawing.Size(72, 16)
        CheckBox216.TabIndex = 31
        CheckBox216.Text = "二同号"
        CheckBox216.UseVisualStyleBackColor = True
        ComboBox93.FormattingEnabled = True
        ComboBox93.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        ComboBox93.Location = New System.Drawing.Point(149, 19)
        ComboBox93.Name = "ComboBox93"
        ComboBox93.Size = New System.Drawing.Size(48, 20)
        ComboBox93.TabIndex = 30
        ComboBox94.FormattingEnabled = True
        ComboBox94.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        ComboBox94.Location = New System.Drawing.Point(90, 19)
        ComboBox94.Name = "ComboBox94"
        ComboBox94.Size = New System.Drawing.Size(48, 20)
        ComboBox94.TabIndex = 29
        Button535.Location = New System.Drawing.Point(577, 13)
        Button535.Name = "Button535"
        Button535.Size = New System.Drawing.Size(86, 33)
        Button535.TabIndex = 27
        Button535.Text = "清空号码"
        Button535.UseVisualStyleBackColor = True
        RadioButton158.AutoSize = True
        RadioButton158.Location = New System.Drawing.Point(419, 21)
        RadioButton158.Name = "RadioButton158"
        RadioButton158.Size = New System.Drawing.Size(143, 16)
        RadioButton158.TabIndex = 26
        RadioButton158.Text = "即组三，又组六复式"
        RadioButton158.UseVisualStyleBackColor = True
        RadioButton159.AutoSize = True
        RadioButton159.Checked = True
        RadioButton159.Location = New System.Drawing.Point(312, 21)
        RadioButton159.Name = "RadioButton159"
        RadioButton159.Size = New System.Drawing.Size(107, 16)
        RadioButton159.TabIndex = 25
        RadioButton159.TabStop = True
        RadioButton159.Text = "只组六复式(X)"
        RadioButton159.UseVisualStyleBackColor = True
        Label624.AutoSize = True
        Label624.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label624.Location = New System.Drawing.Point(138, 23)
        Label624.Name = "Label624"
        Label624.Size = New System.Drawing.Size(11, 12)
        Label624.TabIndex = 24
        Label624.Text = "Y"
        Label625.AutoSize = True
        Label625.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label625.Location = New System.Drawing.Point(13, 23)
        Label625.Name = "Label625"
        Label625.Size = New System.Drawing.Size(77, 12)
        Label625.TabIndex = 21
        Label625.Text = "杀码数量-->X"
        GroupBox154.Controls.Add(Button536)
        GroupBox154.Controls.Add(Button537)
        GroupBox154.Controls.Add(Button538)
        GroupBox154.Controls.Add(CheckBox217)
        GroupBox154.Controls.Add(CheckBox218)
        GroupBox154.Controls.Add(CheckBox219)
        GroupBox154.Controls.Add(Label626)
        GroupBox154.Controls.Add(NumericUpDown342)
        GroupBox154.Controls.Add(NumericUpDown343)
        GroupBox154.Controls.Add(Label627)
        GroupBox154.Controls.Add(ComboBox95)
        GroupBox154.Controls.Add(Label628)
        GroupBox154.Controls.Add(Label629)
        GroupBox154.Controls.Add(NumericUpDown344)
        GroupBox154.Controls.Add(NumericUpDown345)
        GroupBox154.Controls.Add(TextBox165)
        GroupBox154.Controls.Add(Label630)
        GroupBox154.Controls.Add(Label631)
        GroupBox154.Controls.Add(Button539)
        GroupBox154.Controls.Add(DataGridView25)
        GroupBox154.Controls.Add(Button540)
        GroupBox154.Controls.Add(Button541)
        GroupBox154.Controls.Add(Button542)
        GroupBox154.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        GroupBox154.Location = New System.Drawing.Point(16, 68)
        GroupBox154.Name = "GroupBox154"
        GroupBox154.Size = New System.Drawing.Size(412, 228)
        GroupBox154.TabIndex = 56
        GroupBox154.TabStop = False
        GroupBox154.Text = "号码过滤【期号】"
        Button536.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button536.Location = New System.Drawing.Point(338, 143)
        Button536.Name = "Button536"
        Button536.Size = New System.Drawing.Size(64, 20)
        Button536.TabIndex = 95
        Button536.Text = "杀号码"
        Button536.UseVisualStyleBackColor = True
        Button537.Location = New System.Drawing.Point(238, 176)
        Button537.Name = "Button537"
        Button537.Size = New System.Drawing.Size(41, 25)
        Button537.TabIndex = 94
        Button537.Text = "双"
        Button537.UseVisualStyleBackColor = True
        Button538.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Button538.Location = New System.Drawing.Point(285, 176)
        Button538.Name = "Button538"
        Button538.Size = New System.Drawing.Size(65, 25)
        Button538.TabIndex = 93
        Button538.Text = "单双全"
        Button538.UseVisualStyleBackColor = True
        CheckBox217.AutoSize = True
        CheckBox217.Location = New System.Drawing.Point(258, 205)
        CheckBox217.Name = "CheckBox217"
        CheckBox217.Size = New System.Drawing.Size(48, 16)
        CheckBox217.TabIndex = 49
        CheckBox217.Text = "小号"
        CheckBox217.UseVisualStyleBackColor = True
        CheckBox218.AutoSize = True
        CheckBox218.Location = New System.Drawing.Point(162, 205)
        CheckBox218.Name = "CheckBox218"
        CheckBox218.Size = New System.Drawing.Size(48, 16)
        CheckBox218.TabIndex = 48
        CheckBox218.Text = "左码"
        CheckBox218.UseVisualStyleBackColor = True
        CheckBox219.AutoSize = True
        CheckBox219.Location = New System.Drawing.Point(210, 205)
        CheckBox219.Name = "CheckBox219"
        CheckBox219.Size = New System.Drawing.Size(48, 16)
        CheckBox219.TabIndex = 47
        CheckBox219.Text = "选择"
        CheckBox219.UseVisualStyleBackColor = True
        Label626.AutoSize = True
        Label626.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label626.Location = New System.Drawing.Point(102, 207)
        Label626.Name = "Label626"
        Label626.Size = New System.Drawing.Size(11, 12)
        Label626.TabIndex = 46
        Label626.Text = "Y"
        NumericUpDown342.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        NumericUpDown342.ForeColor = System.Drawing.SystemColors.ControlText
        NumericUpDown342.Location = New System.Drawing.Point(113, 203)
        NumericUpDown342.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumericUpDown342.Name = "NumericUpDown342"
        NumericUpDown342.Size = New System.Drawing.Size(43, 21)
        NumericUpDown342.TabIndex = 45
        NumericUpDown343.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        NumericUpDown343.ForeColor = System.Drawing.SystemColors.ControlText
        NumericUpDown343.Location = New System.Drawing.Point(59, 203)
        NumericUpDown343.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumericUpDown343.Name = "NumericUpDown343"
        NumericUpDown343.Size = New System.Drawing.Size(43, 21)
        NumericUpDown343.TabIndex = 44
        Label627.AutoSize = True
        Label627.Location = New System.Drawing.Point(6, 207)
        Label627.Name = "Label627"
        Label627.Size = New System.Drawing.Size(53, 12)
        Label627.TabIndex = 43
        Label627.Text = "杀码数量"
        ComboBox95.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox95.FormattingEnabled = True
    End Sub

End Class
