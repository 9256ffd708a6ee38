Partial Class Form1

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart47()
        Dim DataGridViewCellStyle150 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle151 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'TabPage27
        '
        Me.TabPage27.Controls.Add(Me.Label551)
        Me.TabPage27.Controls.Add(Me.Button451)
        Me.TabPage27.Controls.Add(Me.CheckBox146)
        Me.TabPage27.Controls.Add(Me.Button402)
        Me.TabPage27.Controls.Add(Me.TextBox136)
        Me.TabPage27.Controls.Add(Me.Label507)
        Me.TabPage27.Controls.Add(Me.Label508)
        Me.TabPage27.Controls.Add(Me.CheckBox178)
        Me.TabPage27.Controls.Add(Me.Button383)
        Me.TabPage27.Controls.Add(Me.Button382)
        Me.TabPage27.Controls.Add(Me.TextBox135)
        Me.TabPage27.Controls.Add(Me.Label509)
        Me.TabPage27.Controls.Add(Me.Button376)
        Me.TabPage27.Controls.Add(Me.TextBox137)
        Me.TabPage27.Controls.Add(Me.GroupBox128)
        Me.TabPage27.Controls.Add(Me.Button377)
        Me.TabPage27.Controls.Add(Me.Button378)
        Me.TabPage27.Controls.Add(Me.Button379)
        Me.TabPage27.Controls.Add(Me.Button380)
        Me.TabPage27.Controls.Add(Me.Button381)
        Me.TabPage27.Controls.Add(Me.GroupBox129)
        Me.TabPage27.Controls.Add(Me.GroupBox132)
        Me.TabPage27.Location = New System.Drawing.Point(4, 49)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage27.Size = New System.Drawing.Size(830, 492)
        Me.TabPage27.TabIndex = 16
        Me.TabPage27.Text = "综合过滤"
        Me.TabPage27.UseVisualStyleBackColor = True
        '
        'Label551
        '
        Me.Label551.ForeColor = System.Drawing.Color.Blue
        Me.Label551.Location = New System.Drawing.Point(6, 312)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(404, 36)
        Me.Label551.TabIndex = 21
        Me.Label551.Text = "过滤统计：通过与未通过的规则页数"
        '
        'Button451
        '
        Me.Button451.Location = New System.Drawing.Point(328, 387)
        Me.Button451.Name = "Button451"
        Me.Button451.Size = New System.Drawing.Size(82, 25)
        Me.Button451.TabIndex = 20
        Me.Button451.Text = "结果做计划"
        Me.Button451.UseVisualStyleBackColor = True
        '
        'CheckBox146
        '
        Me.CheckBox146.AutoSize = True
        Me.CheckBox146.Location = New System.Drawing.Point(334, 354)
        Me.CheckBox146.Name = "CheckBox146"
        Me.CheckBox146.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox146.TabIndex = 19
        Me.CheckBox146.Text = "显示次数"
        Me.CheckBox146.UseVisualStyleBackColor = True
        '
        'Button402
        '
        Me.Button402.Location = New System.Drawing.Point(328, 416)
        Me.Button402.Name = "Button402"
        Me.Button402.Size = New System.Drawing.Size(82, 25)
        Me.Button402.TabIndex = 18
        Me.Button402.Text = "清空计划组"
        Me.Button402.UseVisualStyleBackColor = True
        '
        'TextBox136
        '
        Me.TextBox136.Location = New System.Drawing.Point(88, 352)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(60, 21)
        Me.TextBox136.TabIndex = 17
        '
        'Label507
        '
        Me.Label507.AutoSize = True
        Me.Label507.Location = New System.Drawing.Point(6, 356)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(53, 12)
        Me.Label507.TabIndex = 16
        Me.Label507.Text = "结果注数"
        '
        'Label508
        '
        Me.Label508.AutoSize = True
        Me.Label508.Location = New System.Drawing.Point(154, 356)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(53, 12)
        Me.Label508.TabIndex = 15
        Me.Label508.Text = "汇总排序"
        '
        'CheckBox178
        '
        Me.CheckBox178.AutoSize = True
        Me.CheckBox178.Location = New System.Drawing.Point(235, 354)
        Me.CheckBox178.Name = "CheckBox178"
        Me.CheckBox178.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox178.TabIndex = 14
        Me.CheckBox178.Text = "小数在前"
        Me.CheckBox178.UseVisualStyleBackColor = True
        '
        'Button383
        '
        Me.Button383.Location = New System.Drawing.Point(88, 416)
        Me.Button383.Name = "Button383"
        Me.Button383.Size = New System.Drawing.Size(76, 25)
        Me.Button383.TabIndex = 13
        Me.Button383.Text = "复制结果"
        Me.Button383.UseVisualStyleBackColor = True
        '
        'Button382
        '
        Me.Button382.Location = New System.Drawing.Point(6, 387)
        Me.Button382.Name = "Button382"
        Me.Button382.Size = New System.Drawing.Size(76, 54)
        Me.Button382.TabIndex = 12
        Me.Button382.Text = "综合过滤"
        Me.Button382.UseVisualStyleBackColor = True
        '
        'TextBox135
        '
        Me.TextBox135.Location = New System.Drawing.Point(160, 389)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(60, 21)
        Me.TextBox135.TabIndex = 11
        '
        'Label509
        '
        Me.Label509.AutoSize = True
        Me.Label509.Location = New System.Drawing.Point(88, 393)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(53, 12)
        Me.Label509.TabIndex = 10
        Me.Label509.Text = "兑奖号码"
        '
        'Button376
        '
        Me.Button376.Location = New System.Drawing.Point(226, 387)
        Me.Button376.Name = "Button376"
        Me.Button376.Size = New System.Drawing.Size(96, 25)
        Me.Button376.TabIndex = 9
        Me.Button376.Text = "号码兑奖"
        Me.Button376.UseVisualStyleBackColor = True
        '
        'TextBox137
        '
        Me.TextBox137.Location = New System.Drawing.Point(6, 447)
        Me.TextBox137.Multiline = True
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.ReadOnly = True
        Me.TextBox137.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox137.Size = New System.Drawing.Size(404, 40)
        Me.TextBox137.TabIndex = 8
        '
        'GroupBox128
        '
        Me.GroupBox128.Controls.Add(Me.TextBox138)
        Me.GroupBox128.Location = New System.Drawing.Point(416, 250)
        Me.GroupBox128.Name = "GroupBox128"
        Me.GroupBox128.Size = New System.Drawing.Size(410, 200)
        Me.GroupBox128.TabIndex = 7
        Me.GroupBox128.TabStop = False
        Me.GroupBox128.Text = "补集"
        '
        'TextBox138
        '
        Me.TextBox138.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox138.Location = New System.Drawing.Point(3, 17)
        Me.TextBox138.Multiline = True
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox138.Size = New System.Drawing.Size(404, 180)
        Me.TextBox138.TabIndex = 0
        '
        'Button377
        '
        Me.Button377.Location = New System.Drawing.Point(170, 416)
        Me.Button377.Name = "Button377"
        Me.Button377.Size = New System.Drawing.Size(76, 25)
        Me.Button377.TabIndex = 6
        Me.Button377.Text = "清空结果"
        Me.Button377.UseVisualStyleBackColor = True
        '
        'Button378
        '
        Me.Button378.Location = New System.Drawing.Point(416, 458)
        Me.Button378.Name = "Button378"
        Me.Button378.Size = New System.Drawing.Size(96, 25)
        Me.Button378.TabIndex = 5
        Me.Button378.Text = "复制补集"
        Me.Button378.UseVisualStyleBackColor = True
        '
        'Button379
        '
        Me.Button379.Location = New System.Drawing.Point(518, 458)
        Me.Button379.Name = "Button379"
        Me.Button379.Size = New System.Drawing.Size(96, 25)
        Me.Button379.TabIndex = 4
        Me.Button379.Text = "转直选"
        Me.Button379.UseVisualStyleBackColor = True
        '
        'Button380
        '
        Me.Button380.Location = New System.Drawing.Point(620, 458)
        Me.Button380.Name = "Button380"
        Me.Button380.Size = New System.Drawing.Size(96, 25)
        Me.Button380.TabIndex = 3
        Me.Button380.Text = "转组选"
        Me.Button380.UseVisualStyleBackColor = True
        '
        'Button381
        '
        Me.Button381.Location = New System.Drawing.Point(722, 458)
        Me.Button381.Name = "Button381"
        Me.Button381.Size = New System.Drawing.Size(96, 25)
        Me.Button381.TabIndex = 2
        Me.Button381.Text = "保存结果"
        Me.Button381.UseVisualStyleBackColor = True
        '
        'GroupBox129
        '
        Me.GroupBox129.Controls.Add(Me.TextBox139)
        Me.GroupBox129.Location = New System.Drawing.Point(416, 3)
        Me.GroupBox129.Name = "GroupBox129"
        Me.GroupBox129.Size = New System.Drawing.Size(410, 241)
        Me.GroupBox129.TabIndex = 1
        Me.GroupBox129.TabStop = False
        Me.GroupBox129.Text = "过滤结果"
        '
        'TextBox139
        '
        Me.TextBox139.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox139.Location = New System.Drawing.Point(3, 17)
        Me.TextBox139.Multiline = True
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox139.Size = New System.Drawing.Size(404, 221)
        Me.TextBox139.TabIndex = 0
        '
        'GroupBox132
        '
        Me.GroupBox132.Controls.Add(Me.dgv过滤记录1)
        Me.GroupBox132.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox132.Name = "GroupBox132"
        Me.GroupBox132.Size = New System.Drawing.Size(407, 303)
        Me.GroupBox132.TabIndex = 0
        Me.GroupBox132.TabStop = False
        Me.GroupBox132.Text = "过滤记录（双击跳到规则页）"
        '
        'dgv过滤记录1
        '
        Me.dgv过滤记录1.AllowUserToAddRows = False
        Me.dgv过滤记录1.AllowUserToResizeRows = False
        Me.dgv过滤记录1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle150.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle150.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle150.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle150.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle150.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle150.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle150.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv过滤记录1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle150
        Me.dgv过滤记录1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv过滤记录1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column22, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn82})
        Me.dgv过滤记录1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv过滤记录1.EnableHeadersVisualStyles = False
        Me.dgv过滤记录1.Location = New System.Drawing.Point(3, 17)
        Me.dgv过滤记录1.Name = "dgv过滤记录1"
        Me.dgv过滤记录1.RowHeadersVisible = False
        DataGridViewCellStyle151.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle151.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle151.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv过滤记录1.RowsDefaultCellStyle = DataGridViewCellStyle151
        Me.dgv过滤记录1.RowTemplate.Height = 18
        Me.dgv过滤记录1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv过滤记录1.Size = New System.Drawing.Size(401, 283)
        Me.dgv过滤记录1.TabIndex = 0
        '
        'Column22
        '
        Me.Column22.HeaderText = "序号"
        Me.Column22.Name = "Column22"
        Me.Column22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column22.Width = 40
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.HeaderText = "类型"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn71.Width = 80
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn82.HeaderText = "规则"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
    End Sub
End Class
