Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart66()
        Dim DataGridViewCellStyle183 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle184 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.NumericUpDown374.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown374.TabIndex = 96
        Me.NumericUpDown374.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Button591.Location = New System.Drawing.Point(408, 239)
        Me.Button591.Name = "Button591"
        Me.Button591.Size = New System.Drawing.Size(61, 21)
        Me.Button591.TabIndex = 89
        Me.Button591.Text = "显示参数"
        Me.Button591.UseVisualStyleBackColor = True
        Me.Button583.Location = New System.Drawing.Point(780, 58)
        Me.Button583.Name = "Button583"
        Me.Button583.Size = New System.Drawing.Size(61, 28)
        Me.Button583.TabIndex = 88
        Me.Button583.Text = "隐藏"
        Me.Button583.UseVisualStyleBackColor = True
        Me.Button581.ForeColor = System.Drawing.Color.Blue
        Me.Button581.Location = New System.Drawing.Point(726, 217)
        Me.Button581.Name = "Button581"
        Me.Button581.Size = New System.Drawing.Size(105, 28)
        Me.Button581.TabIndex = 87
        Me.Button581.Text = "显示参数窗体"
        Me.Button581.UseVisualStyleBackColor = True
        Me.RadioButton172.AutoSize = True
        Me.RadioButton172.Location = New System.Drawing.Point(783, 201)
        Me.RadioButton172.Name = "RadioButton172"
        Me.RadioButton172.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton172.TabIndex = 86
        Me.RadioButton172.Text = "粘贴"
        Me.RadioButton172.UseVisualStyleBackColor = True
        Me.RadioButton171.AutoSize = True
        Me.RadioButton171.Checked = True
        Me.RadioButton171.Location = New System.Drawing.Point(730, 201)
        Me.RadioButton171.Name = "RadioButton171"
        Me.RadioButton171.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton171.TabIndex = 85
        Me.RadioButton171.TabStop = True
        Me.RadioButton171.Text = "导入"
        Me.RadioButton171.UseVisualStyleBackColor = True
        Me.Label673.AutoSize = True
        Me.Label673.Location = New System.Drawing.Point(746, 160)
        Me.Label673.Name = "Label673"
        Me.Label673.Size = New System.Drawing.Size(53, 12)
        Me.Label673.TabIndex = 84
        Me.Label673.Text = "导入方式"
        Me.ComboBox103.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox103.FormattingEnabled = True
        Me.ComboBox103.Location = New System.Drawing.Point(726, 175)
        Me.ComboBox103.Name = "ComboBox103"
        Me.ComboBox103.Size = New System.Drawing.Size(102, 20)
        Me.ComboBox103.TabIndex = 83
        Me.Button582.Location = New System.Drawing.Point(717, 93)
        Me.Button582.Name = "Button582"
        Me.Button582.Size = New System.Drawing.Size(124, 39)
        Me.Button582.TabIndex = 65
        Me.Button582.Text = "批量导入"
        Me.Button582.UseVisualStyleBackColor = True
        Me.NumericUpDown大底走势统计期数.Location = New System.Drawing.Point(777, 136)
        Me.NumericUpDown大底走势统计期数.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown大底走势统计期数.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown大底走势统计期数.Name = "NumericUpDown大底走势统计期数"
        Me.NumericUpDown大底走势统计期数.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown大底走势统计期数.TabIndex = 57
        Me.NumericUpDown大底走势统计期数.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Label670.AutoSize = True
        Me.Label670.Location = New System.Drawing.Point(724, 140)
        Me.Label670.Name = "Label670"
        Me.Label670.Size = New System.Drawing.Size(53, 12)
        Me.Label670.TabIndex = 56
        Me.Label670.Text = "统计上期"
        Me.GroupBox165.Controls.Add(Me.dgv大底走势)
        Me.GroupBox165.Location = New System.Drawing.Point(6, 263)
        Me.GroupBox165.Name = "GroupBox165"
        Me.GroupBox165.Size = New System.Drawing.Size(832, 282)
        Me.GroupBox165.TabIndex = 52
        Me.GroupBox165.TabStop = False
        Me.GroupBox165.Text = "大底走势"
        Me.dgv大底走势.AllowDrop = True
        Me.dgv大底走势.AllowUserToAddRows = False
        Me.dgv大底走势.AllowUserToResizeRows = False
        Me.dgv大底走势.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv大底走势.BackgroundColor = System.Drawing.Color.White
        Me.dgv大底走势.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle183.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle183.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle183.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle183.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle183.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle183.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv大底走势.RowsDefaultCellStyle = DataGridViewCellStyle183
        Me.dgv大底走势.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv大底走势.Location = New System.Drawing.Point(3, 17)
        Me.dgv大底走势.Name = "dgv大底走势"
        Me.dgv大底走势.ReadOnly = True
        Me.dgv大底走势.RowHeadersVisible = False
        Me.dgv大底走势.RowTemplate.Height = 18
        Me.dgv大底走势.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgv大底走势.Size = New System.Drawing.Size(826, 262)
        Me.dgv大底走势.TabIndex = 1
        Me.Button578.Location = New System.Drawing.Point(717, 58)
        Me.Button578.Name = "Button578"
        Me.Button578.Size = New System.Drawing.Size(61, 28)
        Me.Button578.TabIndex = 51
        Me.Button578.Text = "修改"
        Me.Button578.UseVisualStyleBackColor = True
        Me.Button579.Location = New System.Drawing.Point(780, 30)
        Me.Button579.Name = "Button579"
        Me.Button579.Size = New System.Drawing.Size(61, 28)
        Me.Button579.TabIndex = 50
        Me.Button579.Text = "导入"
        Me.Button579.UseVisualStyleBackColor = True
        Me.Button580.Location = New System.Drawing.Point(717, 30)
        Me.Button580.Name = "Button580"
        Me.Button580.Size = New System.Drawing.Size(61, 28)
        Me.Button580.TabIndex = 49
        Me.Button580.Text = "清空"
        Me.Button580.UseVisualStyleBackColor = True
        Me.GroupBox164.Controls.Add(Me.dgv大底走势导入)
        Me.GroupBox164.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox164.Name = "GroupBox164"
        Me.GroupBox164.Size = New System.Drawing.Size(702, 227)
        Me.GroupBox164.TabIndex = 48
        Me.GroupBox164.TabStop = False
        Me.GroupBox164.Text = "导入期号进行大底走势统计"
        Me.dgv大底走势导入.AllowDrop = True
        Me.dgv大底走势导入.AllowUserToAddRows = False
        Me.dgv大底走势导入.AllowUserToResizeRows = False
        Me.dgv大底走势导入.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv大底走势导入.BackgroundColor = System.Drawing.Color.White
        Me.dgv大底走势导入.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv大底走势导入.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn127, Me.DataGridViewTextBoxColumn128, Me.DataGridViewTextBoxColumn129, Me.Column34, Me.Column36, Me.Column37, Me.Column38, Me.Column40, Me.Column39})
        DataGridViewCellStyle184.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle184.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle184.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle184.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle184.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle184.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv大底走势导入.RowsDefaultCellStyle = DataGridViewCellStyle184
        Me.dgv大底走势导入.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv大底走势导入.Location = New System.Drawing.Point(3, 17)
        Me.dgv大底走势导入.Name = "dgv大底走势导入"
        Me.dgv大底走势导入.RowHeadersVisible = False
        Me.dgv大底走势导入.RowTemplate.Height = 18
        Me.dgv大底走势导入.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv大底走势导入.Size = New System.Drawing.Size(696, 207)
        Me.dgv大底走势导入.TabIndex = 1
        Me.DataGridViewTextBoxColumn126.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn126.FillWeight = 76.36552!
        Me.DataGridViewTextBoxColumn126.HeaderText = "期号"
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        Me.DataGridViewTextBoxColumn126.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn126.Width = 35
        Me.DataGridViewTextBoxColumn127.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn127.FillWeight = 76.36552!
        Me.DataGridViewTextBoxColumn127.HeaderText = "名称"
        Me.DataGridViewTextBoxColumn127.Name = "大底"
        Me.DataGridViewTextBoxColumn127.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn128.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn128.FillWeight = 76.36552!
        Me.DataGridViewTextBoxColumn128.HeaderText = "大底"
        Me.DataGridViewTextBoxColumn128.Name = "data"
        Me.DataGridViewTextBoxColumn129.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn129.FillWeight = 76.36552!
        Me.DataGridViewTextBoxColumn129.HeaderText = "注数"
        Me.DataGridViewTextBoxColumn129.Name = "注数"
        Me.DataGridViewTextBoxColumn129.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn129.Width = 40
        Me.Column34.HeaderText = "连不中"
        Me.Column34.Name = "连不中"
        Me.Column34.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column36.HeaderText = "最长连不中"
        Me.Column36.Name = "最长连不中"
        Me.Column36.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column37.HeaderText = "连中"
        Me.Column37.Name = "连中"
        Me.Column37.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column38.HeaderText = "最长连中"
        Me.Column38.Name = "最长连中"
        Me.Column38.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column40.HeaderText = "已中%"
        Me.Column40.Name = "已中次数"
        Me.Column39.HeaderText = "近5次中率"
        Me.Column39.Name = "近5次中率"
        Me.Column39.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.dgv大底走势导入.Columns.Add("=直选", "=直选")
        Me.dgv大底走势导入.Columns.Add("=组选", "=组选")
        Me.dgv大底走势导入.Columns.Add("=胆拖", "=胆拖")
        Me.dgv大底走势导入.Columns.Add("赔率", "赔率")
        Me.ComboBox103.Items.AddRange(New Object() {"连不中", "最长连不中", "连中", "最长连中", "已中次数", "近5次中率"})
        Me.ComboBox103.SelectedIndex = 0
        Me.CheckBox237.AutoSize = True
        Me.CheckBox237.Location = New System.Drawing.Point(726, 247)
        Me.CheckBox237.Name = "CheckBox237"
        Me.CheckBox237.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox237.TabIndex = 81
        Me.CheckBox237.Text = "启用导入大底走势"
        Me.CheckBox237.UseVisualStyleBackColor = True
        Me.OpenFileDialog1.Filter = "班车文件|*.BC"
        Me.OpenFileDialog1.Title = "打开来自彩18网站的文件"
        Me.SaveFileDialog1.Filter = "班车文件|*.BC"
        Me.SaveFileDialog1.Title = "下载为班车文件.BC文件"
        Me.OpenFileDialog2.Filter = "Text文件|*.txt"
        Me.OpenFileDialog2.Multiselect = True
        Me.OpenFileDialog2.Title = "打开来自彩18网站的文件"
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Location = New System.Drawing.Point(883, 275)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox66.TabIndex = 27
        Me.CheckBox66.Text = "粘贴追加模式"
        Me.CheckBox66.UseVisualStyleBackColor = True
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Location = New System.Drawing.Point(883, 298)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox67.TabIndex = 28
        Me.CheckBox67.Text = "导入显示遗漏"
        Me.CheckBox67.UseVisualStyleBackColor = True
        Me.RadioButton101.AutoSize = True
        Me.RadioButton101.Checked = True
        Me.RadioButton101.Location = New System.Drawing.Point(3, 3)
        Me.RadioButton101.Name = "RadioButton101"
        Me.RadioButton101.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton101.TabIndex = 29
        Me.RadioButton101.TabStop = True
        Me.RadioButton101.Text = "导入"
        Me.RadioButton101.UseVisualStyleBackColor = True
        Me.RadioButton102.AutoSize = True
        Me.RadioButton102.Location = New System.Drawing.Point(50, 3)
        Me.RadioButton102.Name = "RadioButton102"
        Me.RadioButton102.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton102.TabIndex = 30
        Me.RadioButton102.Text = "粘贴"
        Me.RadioButton102.UseVisualStyleBackColor = True
        Me.Panel15.Controls.Add(Me.RadioButton101)
        Me.Panel15.Controls.Add(Me.RadioButton102)
        Me.Panel15.Location = New System.Drawing.Point(875, 133)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(108, 21)
        Me.Panel15.TabIndex = 31
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label58.Location = New System.Drawing.Point(933, 179)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(11, 12)
        Me.Label58.TabIndex = 32
        Me.Label58.Text = "~"
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(886, 250)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(29, 12)
        Me.Label71.TabIndex = 35
        Me.Label71.Text = "走势"
        Me.TextBox47.Location = New System.Drawing.Point(915, 246)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(41, 21)
        Me.TextBox47.TabIndex = 36
        Me.SaveFileDialog2.Filter = "Text文件|*.txt"
        Me.OpenFileDialog3.Filter = "Text文件|*.txt"
        Me.OpenFileDialog3.Multiselect = True
        Me.OpenFileDialog3.Title = "打开来自彩18网站的文件"
        Me.NumericUpDown66.Location = New System.Drawing.Point(879, 175)
        Me.NumericUpDown66.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown66.Name = "NumericUpDown66"
        Me.NumericUpDown66.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown66.TabIndex = 37
        Me.NumericUpDown67.Location = New System.Drawing.Point(944, 175)
        Me.NumericUpDown67.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown67.Name = "NumericUpDown67"
        Me.NumericUpDown67.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown67.TabIndex = 38
        Me.Timer1.Interval = 10000
        Me.Timer2.Interval = 300000
        Me.Timer3.Interval = 20000
        Me.NumericUpDown299.Location = New System.Drawing.Point(944, 219)
        Me.NumericUpDown299.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown299.Name = "NumericUpDown299"
        Me.NumericUpDown299.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown299.TabIndex = 42
        Me.NumericUpDown300.Location = New System.Drawing.Point(879, 219)
        Me.NumericUpDown300.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown300.Name = "NumericUpDown300"
        Me.NumericUpDown300.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown300.TabIndex = 41
        Me.Label533.AutoSize = True
        Me.Label533.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label533.Location = New System.Drawing.Point(933, 223)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(11, 12)
        Me.Label533.TabIndex = 40
        Me.Label533.Text = "~"
        Me.Label539.AutoSize = True
        Me.Label539.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label539.Location = New System.Drawing.Point(913, 203)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(53, 12)
        Me.Label539.TabIndex = 39
        Me.Label539.Text = "高级导入"
        Me.Label544.AutoSize = True
        Me.Label544.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label544.ForeColor = System.Drawing.Color.Red
        Me.Label544.Location = New System.Drawing.Point(838, 631)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(162, 16)
        Me.Label544.TabIndex = 43
        Me.Label544.Text = "集合理论类方法测试"
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(864, 391)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(136, 231)
        Me.WebBrowser1.TabIndex = 44
        Me.Label652.AutoSize = True
        Me.Label652.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label652.ForeColor = System.Drawing.Color.Red
        Me.Label652.Location = New System.Drawing.Point(972, 30)
        Me.Label652.Name = "Label652"
        Me.Label652.Size = New System.Drawing.Size(26, 12)
        Me.Label652.TabIndex = 45
        Me.Label652.Text = "自动"
        Me.Timer4.Interval = 500
        Me.OpenFileDialog4.Filter = "Text文件|*.txt"
        Me.OpenFileDialog4.Multiselect = True
        Me.OpenFileDialog4.Title = "打开来自彩18网站的文件"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1004, 673)
        Me.Controls.Add(Me.Label652)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Label544)
        Me.Controls.Add(Me.NumericUpDown299)
        Me.Controls.Add(Me.NumericUpDown300)
        Me.Controls.Add(Me.Label533)
        Me.Controls.Add(Me.Label539)
        Me.Controls.Add(Me.NumericUpDown67)
        Me.Controls.Add(Me.NumericUpDown66)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.CheckBox67)
        Me.Controls.Add(Me.CheckBox66)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Button22)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BRITEREL -- 设优劣概率，算贝斯期望"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel质数个数.ResumeLayout(False)
        Me.Panel质数个数.PerformLayout()
        Me.Panel奇数个数.ResumeLayout(False)
        Me.Panel奇数个数.PerformLayout()
        Me.Panel大数个数.ResumeLayout(False)
        Me.Panel大数个数.PerformLayout()
        Me.Panel合跨差.ResumeLayout(False)
        Me.Panel合跨差.PerformLayout()
        Me.Panel合跨合.ResumeLayout(False)
        Me.Panel合跨合.PerformLayout()
        Me.Panel最大号.ResumeLayout(False)
        Me.Panel最大号.PerformLayout()
        Me.Panel中间号.ResumeLayout(False)
        Me.Panel中间号.PerformLayout()
        Me.Panel最小号.ResumeLayout(False)
        Me.Panel最小号.PerformLayout()
        Me.Panel杀号.ResumeLayout(False)
        Me.Panel杀号.PerformLayout()
        Me.Panel跨度.ResumeLayout(False)
        Me.Panel跨度.PerformLayout()
        Me.Panel和尾.ResumeLayout(False)
        Me.Panel和尾.PerformLayout()
        Me.Panel胆码.ResumeLayout(False)
        Me.Panel胆码.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel和值.ResumeLayout(False)
        Me.Panel和值.PerformLayout()
        Me.Panel合数和.ResumeLayout(False)
        Me.Panel合数和.PerformLayout()
        Me.Panel质数和.ResumeLayout(False)
        Me.Panel质数和.PerformLayout()
        Me.Panel偶数和.ResumeLayout(False)
        Me.Panel偶数和.PerformLayout()
        Me.Panel奇数和.ResumeLayout(False)
        Me.Panel奇数和.PerformLayout()
        Me.Panel大数和.ResumeLayout(False)
        Me.Panel大数和.PerformLayout()
        Me.Panel小数和.ResumeLayout(False)
        Me.Panel小数和.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        Me.GroupBox52.ResumeLayout(False)
        Me.GroupBox52.PerformLayout()
        CType(Me.NumericUpDown68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组不定位两码, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        CType(Me.dgv多组定位两码积匹配, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        CType(Me.dgv多组定位两码差匹配, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组定位两码合匹配, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组两码积匹配1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组不定位匹配3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组不定位匹配2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.gb多组胆码容错.ResumeLayout(False)
        Me.gb多组胆码容错.PerformLayout()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组不定位匹配1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组两码合差进位, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组两码合差不进位, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组两码差进位, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组两码差不进位, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组两码合, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.NumericUpDown74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组两码合1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组定位复式匹配2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组定位复式匹配1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage13.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组两码差进位段组, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox51.ResumeLayout(False)
        Me.GroupBox51.PerformLayout()
        CType(Me.NumericUpDown62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组两码积段组, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox50.ResumeLayout(False)
        Me.GroupBox50.PerformLayout()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组两码差不进位段组, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox49.PerformLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组两码合段组, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.gb多组段组容错.ResumeLayout(False)
        Me.gb多组段组容错.PerformLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组段组, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb多组分解式容错.ResumeLayout(False)
        Me.gb多组分解式容错.PerformLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组分解式, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.NumericUpDown372, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown371, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown310, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown311, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        CType(Me.NumericUpDown308, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown309, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown306, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown307, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox48.ResumeLayout(False)
        CType(Me.dgv交集工具, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        CType(Me.NumericUpDown304, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown303, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()

    End Sub

End Class
