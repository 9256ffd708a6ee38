Partial Class Form1
	Inherits System.Windows.Forms.Form
	
	'注意: 以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。  
	'不要使用代码编辑器修改它。
	<System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart32()
		Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Me.NumericUpDown94.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDown94.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54136)
		Me.NumericUpDown94.Size = New System.Drawing.Size(29, 21)
		Me.NumericUpDown94.TabIndex = 64
		Me.NumericUpDown94.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.Label250.AutoSize = True
		Me.Label250.Location = New System.Drawing.Point(247, 18)
		Me.Label250.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54170)
		Me.Label250.Size = New System.Drawing.Size(11, 12)
		Me.Label250.TabIndex = 62
		Me.Label250.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53190)
		Me.Button280.Location = New System.Drawing.Point(750, 13)
		Me.Button280.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54190)
		Me.Button280.Size = New System.Drawing.Size(65, 23)
		Me.Button280.TabIndex = 11
		Me.Button280.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53218)
		Me.Button280.UseVisualStyleBackColor = True
		Me.Label251.AutoSize = True
		Me.Label251.Location = New System.Drawing.Point(113, 18)
		Me.Label251.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54212)
		Me.Label251.Size = New System.Drawing.Size(41, 12)
		Me.Label251.TabIndex = 63
		Me.Label251.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53250)
		Me.Label252.AutoSize = True
		Me.Label252.Location = New System.Drawing.Point(7, 18)
		Me.Label252.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54232)
		Me.Label252.Size = New System.Drawing.Size(53, 12)
		Me.Label252.TabIndex = 58
		Me.Label252.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53280)
		Me.Label253.AutoSize = True
		Me.Label253.Location = New System.Drawing.Point(267, 18)
		Me.Label253.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54252)
		Me.Label253.Size = New System.Drawing.Size(77, 12)
		Me.Label253.TabIndex = 59
		Me.Label253.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53312)
		Me.Label254.AutoSize = True
		Me.Label254.Location = New System.Drawing.Point(456, 18)
		Me.Label254.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54272)
		Me.Label254.Size = New System.Drawing.Size(17, 12)
		Me.Label254.TabIndex = 60
		Me.Label254.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53348)
		Me.NumericUpDown95.Location = New System.Drawing.Point(418, 14)
		Me.NumericUpDown95.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
		Me.NumericUpDown95.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDown95.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54292)
		Me.NumericUpDown95.Size = New System.Drawing.Size(38, 21)
		Me.NumericUpDown95.TabIndex = 57
		Me.NumericUpDown95.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDown96.Location = New System.Drawing.Point(344, 14)
		Me.NumericUpDown96.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
		Me.NumericUpDown96.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDown96.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54326)
		Me.NumericUpDown96.Size = New System.Drawing.Size(51, 21)
		Me.NumericUpDown96.TabIndex = 56
		Me.NumericUpDown96.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.Label395.AutoSize = True
		Me.Label395.Location = New System.Drawing.Point(192, 18)
		Me.Label395.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54360)
		Me.Label395.Size = New System.Drawing.Size(17, 12)
		Me.Label395.TabIndex = 55
		Me.Label395.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53442)
		Me.NumericUpDown97.Location = New System.Drawing.Point(209, 14)
		Me.NumericUpDown97.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54380)
		Me.NumericUpDown97.Size = New System.Drawing.Size(38, 21)
		Me.NumericUpDown97.TabIndex = 54
		Me.NumericUpDown97.Value = New Decimal(New Integer() {100, 0, 0, 0})
		Me.NumericUpDown98.Location = New System.Drawing.Point(154, 14)
		Me.NumericUpDown98.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54414)
		Me.NumericUpDown98.Size = New System.Drawing.Size(38, 21)
		Me.NumericUpDown98.TabIndex = 53
		Me.NumericUpDown98.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDown99.Location = New System.Drawing.Point(60, 14)
		Me.NumericUpDown99.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
		Me.NumericUpDown99.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDown99.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54448)
		Me.NumericUpDown99.Size = New System.Drawing.Size(47, 21)
		Me.NumericUpDown99.TabIndex = 52
		Me.NumericUpDown99.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.GroupBox11.Controls.Add(Me.TextBox100)
		Me.GroupBox11.Location = New System.Drawing.Point(423, 369)
		Me.GroupBox11.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54482)
		Me.GroupBox11.Size = New System.Drawing.Size(403, 119)
		Me.GroupBox11.TabIndex = 33
		Me.GroupBox11.TabStop = False
		Me.GroupBox11.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52066)
		Me.TextBox100.Dock = System.Windows.Forms.DockStyle.Fill
		Me.TextBox100.Location = New System.Drawing.Point(3, 17)
		Me.TextBox100.Multiline = True
		Me.TextBox100.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54506)
		Me.TextBox100.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.TextBox100.Size = New System.Drawing.Size(397, 99)
		Me.TextBox100.TabIndex = 0
		Me.GroupBox26.Controls.Add(Me.Label213)
		Me.GroupBox26.Controls.Add(Me.Button214)
		Me.GroupBox26.Controls.Add(Me.Button273)
		Me.GroupBox26.Controls.Add(Me.Button348)
		Me.GroupBox26.Controls.Add(Me.Button349)
		Me.GroupBox26.Controls.Add(Me.Label490)
		Me.GroupBox26.Controls.Add(Me.NumericUpDown82)
		Me.GroupBox26.Controls.Add(Me.NumericUpDown83)
		Me.GroupBox26.Controls.Add(Me.DataGridView2)
		Me.GroupBox26.Location = New System.Drawing.Point(423, 121)
		Me.GroupBox26.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54530)
		Me.GroupBox26.Size = New System.Drawing.Size(403, 242)
		Me.GroupBox26.TabIndex = 27
		Me.GroupBox26.TabStop = False
		Me.GroupBox26.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52198)
		Me.Label213.AutoSize = True
		Me.Label213.Location = New System.Drawing.Point(181, 215)
		Me.Label213.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54554)
		Me.Label213.Size = New System.Drawing.Size(29, 12)
		Me.Label213.TabIndex = 36
		Me.Label213.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146)
		Me.Button214.Location = New System.Drawing.Point(154, 210)
		Me.Button214.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54574)
		Me.Button214.Size = New System.Drawing.Size(27, 23)
		Me.Button214.TabIndex = 35
		Me.Button214.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52248)
		Me.Button214.UseVisualStyleBackColor = True
		Me.Button273.Location = New System.Drawing.Point(127, 210)
		Me.Button273.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54596)
		Me.Button273.Size = New System.Drawing.Size(27, 23)
		Me.Button273.TabIndex = 34
		Me.Button273.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52276)
		Me.Button273.UseVisualStyleBackColor = True
		Me.Button348.Location = New System.Drawing.Point(332, 210)
		Me.Button348.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54618)
		Me.Button348.Size = New System.Drawing.Size(61, 23)
		Me.Button348.TabIndex = 33
		Me.Button348.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(48278)
		Me.Button348.UseVisualStyleBackColor = True
		Me.Button349.Location = New System.Drawing.Point(295, 210)
		Me.Button349.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54640)
		Me.Button349.Size = New System.Drawing.Size(37, 23)
		Me.Button349.TabIndex = 32
		Me.Button349.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52198)
		Me.Button349.UseVisualStyleBackColor = True
		Me.Label490.AutoSize = True
		Me.Label490.Location = New System.Drawing.Point(247, 215)
		Me.Label490.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54662)
		Me.Label490.Size = New System.Drawing.Size(11, 12)
		Me.Label490.TabIndex = 29
		Me.Label490.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
		Me.NumericUpDown82.Location = New System.Drawing.Point(210, 211)
		Me.NumericUpDown82.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
		Me.NumericUpDown82.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54682)
		Me.NumericUpDown82.Size = New System.Drawing.Size(37, 21)
		Me.NumericUpDown82.TabIndex = 30
		Me.NumericUpDown82.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDown83.Location = New System.Drawing.Point(258, 211)
		Me.NumericUpDown83.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
		Me.NumericUpDown83.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54716)
		Me.NumericUpDown83.Size = New System.Drawing.Size(37, 21)
		Me.NumericUpDown83.TabIndex = 31
		Me.NumericUpDown83.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.DataGridView2.AllowUserToAddRows = False
		Me.DataGridView2.AllowUserToDeleteRows = False
		Me.DataGridView2.AllowUserToResizeColumns = False
		Me.DataGridView2.AllowUserToResizeRows = False
		Me.DataGridView2.BackgroundColor = System.Drawing.Color.White
		DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle53.BackColor = System.Drawing.SystemColors.Control
		DataGridViewCellStyle53.Font = New System.Drawing.Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		DataGridViewCellStyle53.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle53.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle53.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle53.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle53
		Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn34, Me.DataGridViewCheckBoxColumn23})
		Me.DataGridView2.EnableHeadersVisualStyles = False
		Me.DataGridView2.Location = New System.Drawing.Point(3, 17)
		Me.DataGridView2.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54750)
		Me.DataGridView2.RowHeadersVisible = False
		DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle54.SelectionBackColor = System.Drawing.Color.Gold
		DataGridViewCellStyle54.SelectionForeColor = System.Drawing.Color.Blue
		Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle54
		Me.DataGridView2.RowTemplate.Height = 18
		Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Me.DataGridView2.Size = New System.Drawing.Size(397, 187)
		Me.DataGridView2.TabIndex = 12
		Me.DataGridViewTextBoxColumn31.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
		Me.DataGridViewTextBoxColumn31.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(46820)
		Me.DataGridViewTextBoxColumn31.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54780)
		Me.DataGridViewTextBoxColumn31.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.DataGridViewTextBoxColumn31.Width = 35
		Me.DataGridViewTextBoxColumn34.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
		Me.DataGridViewTextBoxColumn34.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52354)
		Me.DataGridViewTextBoxColumn34.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54838)
		Me.DataGridViewTextBoxColumn34.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.DataGridViewCheckBoxColumn23.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
		Me.DataGridViewCheckBoxColumn23.FillWeight = 84.28545!
		Me.DataGridViewCheckBoxColumn23.HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146)
		Me.DataGridViewCheckBoxColumn23.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54896)
		Me.DataGridViewCheckBoxColumn23.Width = 35
		Me.GroupBox28.Controls.Add(Me.TabControl5)
		Me.GroupBox28.Location = New System.Drawing.Point(5, 55)
		Me.GroupBox28.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54956)
		Me.GroupBox28.Size = New System.Drawing.Size(412, 404)
		Me.GroupBox28.TabIndex = 25
		Me.GroupBox28.TabStop = False
		Me.GroupBox28.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52972)
		Me.TabControl5.Dock = System.Windows.Forms.DockStyle.Fill
		Me.TabControl5.Location = New System.Drawing.Point(3, 17)
		Me.TabControl5.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(54980)
		Me.TabControl5.SelectedIndex = 0
		Me.TabControl5.Size = New System.Drawing.Size(406, 384)
		Me.TabControl5.TabIndex = 0
		Me.Button404.Location = New System.Drawing.Point(81, 462)
		Me.Button404.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55006)
		Me.Button404.Size = New System.Drawing.Size(86, 23)
		Me.Button404.TabIndex = 36
		Me.Button404.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55028)
		Me.Button404.UseVisualStyleBackColor = True
		Me.TabPage29.Controls.Add(Me.Button215)
		Me.TabPage29.Controls.Add(Me.ComboBox58)
		Me.TabPage29.Controls.Add(Me.Button216)
		Me.TabPage29.Controls.Add(Me.Button217)
		Me.TabPage29.Controls.Add(Me.Button218)
		Me.TabPage29.Controls.Add(Me.Button281)
		Me.TabPage29.Controls.Add(Me.GroupBox62)
		Me.TabPage29.Controls.Add(Me.GroupBox114)
		Me.TabPage29.Controls.Add(Me.GroupBox53)
		Me.TabPage29.Controls.Add(Me.GroupBox61)
		Me.TabPage29.Controls.Add(Me.GroupBox63)
		Me.TabPage29.Controls.Add(Me.Button405)
		Me.TabPage29.Location = New System.Drawing.Point(4, 49)
		Me.TabPage29.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55044)
		Me.TabPage29.Size = New System.Drawing.Size(830, 492)
		Me.TabPage29.TabIndex = 15
		Me.TabPage29.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3004)
		Me.TabPage29.UseVisualStyleBackColor = True
		Me.Button215.Location = New System.Drawing.Point(170, 462)
		Me.Button215.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55066)
		Me.Button215.Size = New System.Drawing.Size(22, 23)
		Me.Button215.TabIndex = 42
		Me.Button215.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51890)
		Me.Button215.UseVisualStyleBackColor = True
		Me.ComboBox58.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox58.FormattingEnabled = True
		Me.ComboBox58.Items.AddRange(New Object() {vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51896), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51908), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51920)})
		Me.ComboBox58.Location = New System.Drawing.Point(250, 463)
		Me.ComboBox58.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55088)
		Me.ComboBox58.Size = New System.Drawing.Size(78, 20)
		Me.ComboBox58.TabIndex = 41
		Me.Button216.Location = New System.Drawing.Point(328, 462)
		Me.Button216.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55112)
		Me.Button216.Size = New System.Drawing.Size(86, 23)
		Me.Button216.TabIndex = 40
		Me.Button216.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51980)
		Me.Button216.UseVisualStyleBackColor = True
		Me.Button217.Location = New System.Drawing.Point(46, 462)
		Me.Button217.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55134)
		Me.Button217.Size = New System.Drawing.Size(38, 23)
		Me.Button217.TabIndex = 39
		Me.Button217.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(15160)
		Me.Button217.UseVisualStyleBackColor = True
		Me.Button218.Location = New System.Drawing.Point(8, 462)
		Me.Button218.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55156)
		Me.Button218.Size = New System.Drawing.Size(38, 23)
		Me.Button218.TabIndex = 38
		Me.Button218.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(15132)
		Me.Button218.UseVisualStyleBackColor = True
		Me.Button281.Location = New System.Drawing.Point(192, 462)
		Me.Button281.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55178)
		Me.Button281.Size = New System.Drawing.Size(58, 23)
		Me.Button281.TabIndex = 37
		Me.Button281.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52124)
		Me.Button281.UseVisualStyleBackColor = True
		Me.GroupBox62.Controls.Add(Me.Label255)
		Me.GroupBox62.Controls.Add(Me.NumericUpDown102)
		Me.GroupBox62.Controls.Add(Me.NumericUpDown103)
		Me.GroupBox62.Controls.Add(Me.Label256)
		Me.GroupBox62.Controls.Add(Me.Label257)
		Me.GroupBox62.Controls.Add(Me.Button284)
		Me.GroupBox62.Controls.Add(Me.CheckBox154)
		Me.GroupBox62.Controls.Add(Me.Label431)
		Me.GroupBox62.Controls.Add(Me.NumericUpDown251)
		Me.GroupBox62.Controls.Add(Me.NumericUpDown252)
		Me.GroupBox62.Controls.Add(Me.Label432)
		Me.GroupBox62.Controls.Add(Me.Label433)
		Me.GroupBox62.Location = New System.Drawing.Point(423, 55)
		Me.GroupBox62.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55200)
		Me.GroupBox62.Size = New System.Drawing.Size(403, 53)
		Me.GroupBox62.TabIndex = 35
		Me.GroupBox62.TabStop = False
		Me.GroupBox62.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52580)
		Me.Label255.AutoSize = True
		Me.Label255.Location = New System.Drawing.Point(243, 25)
		Me.Label255.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55224)
		Me.Label255.Size = New System.Drawing.Size(17, 12)
		Me.Label255.TabIndex = 27
		Me.Label255.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52612)
		Me.NumericUpDown102.Location = New System.Drawing.Point(214, 21)
		Me.NumericUpDown102.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.NumericUpDown102.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDown102.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55244)
		Me.NumericUpDown102.Size = New System.Drawing.Size(29, 21)
		Me.NumericUpDown102.TabIndex = 26
		Me.NumericUpDown102.Value = New Decimal(New Integer() {3, 0, 0, 0})
		Me.NumericUpDown103.Location = New System.Drawing.Point(174, 21)
		Me.NumericUpDown103.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.NumericUpDown103.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDown103.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55280)
		Me.NumericUpDown103.Size = New System.Drawing.Size(29, 21)
		Me.NumericUpDown103.TabIndex = 25
		Me.NumericUpDown103.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.Label256.AutoSize = True
		Me.Label256.Location = New System.Drawing.Point(203, 25)
		Me.Label256.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55316)
		Me.Label256.Size = New System.Drawing.Size(11, 12)
		Me.Label256.TabIndex = 24
		Me.Label256.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
		Me.Label257.AutoSize = True
		Me.Label257.Location = New System.Drawing.Point(145, 25)
		Me.Label257.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55336)
		Me.Label257.Size = New System.Drawing.Size(29, 12)
		Me.Label257.TabIndex = 23
		Me.Label257.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52730)
		Me.Button284.Location = New System.Drawing.Point(332, 20)
		Me.Button284.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55356)
		Me.Button284.Size = New System.Drawing.Size(65, 23)
		Me.Button284.TabIndex = 20
		Me.Button284.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52760)
		Me.Button284.UseVisualStyleBackColor = True
		Me.CheckBox154.AutoSize = True
		Me.CheckBox154.Location = New System.Drawing.Point(260, 23)
		Me.CheckBox154.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55378)
		Me.CheckBox154.Size = New System.Drawing.Size(72, 16)
		Me.CheckBox154.TabIndex = 22
		Me.CheckBox154.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49350)
		Me.CheckBox154.UseVisualStyleBackColor = True
		Me.Label431.AutoSize = True
		Me.Label431.Location = New System.Drawing.Point(104, 25)
		Me.Label431.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55404)
		Me.Label431.Size = New System.Drawing.Size(41, 12)
		Me.Label431.TabIndex = 16
		Me.Label431.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52818)
		Me.NumericUpDown251.Location = New System.Drawing.Point(75, 21)
		Me.NumericUpDown251.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.NumericUpDown251.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDown251.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55424)
		Me.NumericUpDown251.Size = New System.Drawing.Size(29, 21)
		Me.NumericUpDown251.TabIndex = 15
		Me.NumericUpDown251.Value = New Decimal(New Integer() {5, 0, 0, 0})
		Me.NumericUpDown252.Location = New System.Drawing.Point(35, 21)
		Me.NumericUpDown252.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.NumericUpDown252.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDown252.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55460)
		Me.NumericUpDown252.Size = New System.Drawing.Size(29, 21)
		Me.NumericUpDown252.TabIndex = 14
		Me.NumericUpDown252.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.Label432.AutoSize = True
		Me.Label432.Location = New System.Drawing.Point(64, 25)
		Me.Label432.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55496)
		Me.Label432.Size = New System.Drawing.Size(11, 12)
		Me.Label432.TabIndex = 13
		Me.Label432.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)
		Me.Label433.AutoSize = True
		Me.Label433.Location = New System.Drawing.Point(6, 25)
		Me.Label433.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55516)
		Me.Label433.Size = New System.Drawing.Size(29, 12)
		Me.Label433.TabIndex = 12
		Me.Label433.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(52940)
		Me.GroupBox114.Controls.Add(Me.CheckBox171)
		Me.GroupBox114.Controls.Add(Me.Label259)
		Me.GroupBox114.Controls.Add(Me.Label260)
		Me.GroupBox114.Controls.Add(Me.NumericUpDown104)
		Me.GroupBox114.Controls.Add(Me.Label261)
		Me.GroupBox114.Controls.Add(Me.Button285)
		Me.GroupBox114.Controls.Add(Me.Label262)
		Me.GroupBox114.Controls.Add(Me.Label263)
		Me.GroupBox114.Controls.Add(Me.Label264)
		Me.GroupBox114.Controls.Add(Me.Label265)
		Me.GroupBox114.Controls.Add(Me.NumericUpDown105)
		Me.GroupBox114.Controls.Add(Me.NumericUpDown106)
		Me.GroupBox114.Controls.Add(Me.Label396)
		Me.GroupBox114.Controls.Add(Me.NumericUpDown107)
		Me.GroupBox114.Controls.Add(Me.NumericUpDown108)
		Me.GroupBox114.Controls.Add(Me.NumericUpDown109)
		Me.GroupBox114.Location = New System.Drawing.Point(5, 5)
		Me.GroupBox114.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55536)
		Me.GroupBox114.Size = New System.Drawing.Size(821, 44)
		Me.GroupBox114.TabIndex = 34
		Me.GroupBox114.TabStop = False
		Me.GroupBox114.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53034)
		Me.CheckBox171.AutoSize = True
		Me.CheckBox171.Location = New System.Drawing.Point(667, 16)
		Me.CheckBox171.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55562)
		Me.CheckBox171.Size = New System.Drawing.Size(72, 16)
		Me.CheckBox171.TabIndex = 70
		Me.CheckBox171.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53072)
		Me.CheckBox171.UseVisualStyleBackColor = True
		Me.Label259.AutoSize = True
		Me.Label259.Location = New System.Drawing.Point(401, 18)
		Me.Label259.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55588)
		Me.Label259.Size = New System.Drawing.Size(17, 12)
		Me.Label259.TabIndex = 66
		Me.Label259.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53104)
		Me.Label260.AutoSize = True
		Me.Label260.Location = New System.Drawing.Point(513, 18)
		Me.Label260.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55608)
		Me.Label260.Size = New System.Drawing.Size(17, 12)
		Me.Label260.TabIndex = 65
		Me.Label260.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53130)
		Me.NumericUpDown104.Location = New System.Drawing.Point(484, 14)
		Me.NumericUpDown104.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
		Me.NumericUpDown104.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDown104.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55628)
		Me.NumericUpDown104.Size = New System.Drawing.Size(29, 21)
		Me.NumericUpDown104.TabIndex = 64
		Me.NumericUpDown104.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.Label261.AutoSize = True
		Me.Label261.Location = New System.Drawing.Point(247, 18)
		Me.Label261.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55664)
		Me.Label261.Size = New System.Drawing.Size(11, 12)
		Me.Label261.TabIndex = 62
		Me.Label261.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53190)
		Me.Button285.Location = New System.Drawing.Point(750, 13)
		Me.Button285.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55684)
		Me.Button285.Size = New System.Drawing.Size(65, 23)
		Me.Button285.TabIndex = 11
		Me.Button285.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53218)
		Me.Button285.UseVisualStyleBackColor = True
		Me.Label262.AutoSize = True
		Me.Label262.Location = New System.Drawing.Point(113, 18)
		Me.Label262.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55706)
		Me.Label262.Size = New System.Drawing.Size(41, 12)
		Me.Label262.TabIndex = 63
		Me.Label262.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53250)
		Me.Label263.AutoSize = True
		Me.Label263.Location = New System.Drawing.Point(7, 18)
		Me.Label263.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55726)
		Me.Label263.Size = New System.Drawing.Size(53, 12)
		Me.Label263.TabIndex = 58
		Me.Label263.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53280)
		Me.Label264.AutoSize = True
		Me.Label264.Location = New System.Drawing.Point(267, 18)
		Me.Label264.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55746)
		Me.Label264.Size = New System.Drawing.Size(77, 12)
		Me.Label264.TabIndex = 59
		Me.Label264.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53312)
		Me.Label265.AutoSize = True
		Me.Label265.Location = New System.Drawing.Point(456, 18)
		Me.Label265.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55766)
		Me.Label265.Size = New System.Drawing.Size(17, 12)
		Me.Label265.TabIndex = 60
		Me.Label265.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53348)
		Me.NumericUpDown105.Location = New System.Drawing.Point(418, 14)
		Me.NumericUpDown105.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
		Me.NumericUpDown105.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDown105.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55786)
		Me.NumericUpDown105.Size = New System.Drawing.Size(38, 21)
		Me.NumericUpDown105.TabIndex = 57
		Me.NumericUpDown105.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDown106.Location = New System.Drawing.Point(344, 14)
		Me.NumericUpDown106.Maximum = New Decimal(New Integer() {1410065408, 2, 0, 0})
		Me.NumericUpDown106.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDown106.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55822)
		Me.NumericUpDown106.Size = New System.Drawing.Size(51, 21)
		Me.NumericUpDown106.TabIndex = 56
		Me.NumericUpDown106.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.Label396.AutoSize = True
		Me.Label396.Location = New System.Drawing.Point(192, 18)
		Me.Label396.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55858)
		Me.Label396.Size = New System.Drawing.Size(17, 12)
		Me.Label396.TabIndex = 55
		Me.Label396.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(53442)
		Me.NumericUpDown107.Location = New System.Drawing.Point(209, 14)
		Me.NumericUpDown107.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55878)
		Me.NumericUpDown107.Size = New System.Drawing.Size(38, 21)
		Me.NumericUpDown107.TabIndex = 54
		Me.NumericUpDown107.Value = New Decimal(New Integer() {100, 0, 0, 0})
		Me.NumericUpDown108.Location = New System.Drawing.Point(154, 14)
		Me.NumericUpDown108.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55914)
		Me.NumericUpDown108.Size = New System.Drawing.Size(38, 21)
		Me.NumericUpDown108.TabIndex = 53
		Me.NumericUpDown108.Value = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDown109.Location = New System.Drawing.Point(60, 14)
		Me.NumericUpDown109.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
		Me.NumericUpDown109.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDown109.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(55950)
		Me.NumericUpDown109.Size = New System.Drawing.Size(47, 21)
		Me.NumericUpDown109.TabIndex = 52
		Me.NumericUpDown109.Value = New Decimal(New Integer() {1, 0, 0, 0})
	End Sub
	
End Class
