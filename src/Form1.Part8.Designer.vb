Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'RadioButton23
        '
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton23.TabIndex = 11
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.Text = "小"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton24.Location = New System.Drawing.Point(202, 8)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton24.TabIndex = 10
        Me.RadioButton24.Text = "大"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(9, 9)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(53, 12)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "奇数个数"
        '
        'Panel奇数个数
        '
        Me.Panel奇数个数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel奇数个数.Controls.Add(Me.TextBox34)
        Me.Panel奇数个数.Controls.Add(Me.CheckBox17)
        Me.Panel奇数个数.Controls.Add(Me.RadioButton21)
        Me.Panel奇数个数.Controls.Add(Me.RadioButton22)
        Me.Panel奇数个数.Controls.Add(Me.Label22)
        Me.Panel奇数个数.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel奇数个数.Location = New System.Drawing.Point(385, 92)
        Me.Panel奇数个数.Name = "Panel奇数个数"
        Me.Panel奇数个数.Size = New System.Drawing.Size(363, 30)
        Me.Panel奇数个数.TabIndex = 13
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox34.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(114, 5)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(77, 21)
        Me.TextBox34.TabIndex = 13
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Checked = True
        Me.CheckBox17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox17.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox17.Location = New System.Drawing.Point(272, 8)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox17.TabIndex = 12
        Me.CheckBox17.Text = "非胆"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Checked = True
        Me.RadioButton21.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton21.Location = New System.Drawing.Point(237, 8)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton21.TabIndex = 11
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "小"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton22.Location = New System.Drawing.Point(202, 8)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton22.TabIndex = 10
        Me.RadioButton22.Text = "大"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(9, 9)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(53, 12)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "奇数个数"
        '
        'Panel大数个数
        '
        Me.Panel大数个数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel大数个数.Controls.Add(Me.TextBox33)
        Me.Panel大数个数.Controls.Add(Me.CheckBox16)
        Me.Panel大数个数.Controls.Add(Me.RadioButton19)
        Me.Panel大数个数.Controls.Add(Me.RadioButton20)
        Me.Panel大数个数.Controls.Add(Me.Label28)
        Me.Panel大数个数.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel大数个数.Location = New System.Drawing.Point(385, 62)
        Me.Panel大数个数.Name = "Panel大数个数"
        Me.Panel大数个数.Size = New System.Drawing.Size(363, 30)
        Me.Panel大数个数.TabIndex = 14
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox33.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(114, 5)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(77, 21)
        Me.TextBox33.TabIndex = 13
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Checked = True
        Me.CheckBox16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox16.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox16.Location = New System.Drawing.Point(272, 8)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox16.TabIndex = 12
        Me.CheckBox16.Text = "非胆"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Checked = True
        Me.RadioButton19.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton19.Location = New System.Drawing.Point(237, 8)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton19.TabIndex = 11
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = "小"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton20.Location = New System.Drawing.Point(202, 8)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton20.TabIndex = 10
        Me.RadioButton20.Text = "大"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(9, 9)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(53, 12)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "大数个数"
        '
        'Panel合跨差
        '
        Me.Panel合跨差.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel合跨差.Controls.Add(Me.CheckBox23)
        Me.Panel合跨差.Controls.Add(Me.RadioButton33)
        Me.Panel合跨差.Controls.Add(Me.RadioButton34)
        Me.Panel合跨差.Controls.Add(Me.TextBox10)
        Me.Panel合跨差.Controls.Add(Me.Label44)
        Me.Panel合跨差.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel合跨差.Location = New System.Drawing.Point(385, 212)
        Me.Panel合跨差.Name = "Panel合跨差"
        Me.Panel合跨差.Size = New System.Drawing.Size(363, 30)
        Me.Panel合跨差.TabIndex = 7
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Checked = True
        Me.CheckBox23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox23.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox23.Location = New System.Drawing.Point(272, 7)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox23.TabIndex = 12
        Me.CheckBox23.Text = "非胆"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Checked = True
        Me.RadioButton33.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton33.Location = New System.Drawing.Point(237, 7)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton33.TabIndex = 11
        Me.RadioButton33.TabStop = True
        Me.RadioButton33.Text = "小"
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton34.Location = New System.Drawing.Point(202, 7)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton34.TabIndex = 10
        Me.RadioButton34.Text = "大"
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(114, 5)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(77, 21)
        Me.TextBox10.TabIndex = 1
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(9, 10)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(41, 12)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "合跨差"
        '
        'Panel合跨合
        '
        Me.Panel合跨合.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel合跨合.Controls.Add(Me.CheckBox24)
        Me.Panel合跨合.Controls.Add(Me.RadioButton35)
        Me.Panel合跨合.Controls.Add(Me.RadioButton36)
        Me.Panel合跨合.Controls.Add(Me.TextBox11)
        Me.Panel合跨合.Controls.Add(Me.Label45)
        Me.Panel合跨合.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel合跨合.Location = New System.Drawing.Point(385, 182)
        Me.Panel合跨合.Name = "Panel合跨合"
        Me.Panel合跨合.Size = New System.Drawing.Size(363, 30)
        Me.Panel合跨合.TabIndex = 8
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Checked = True
        Me.CheckBox24.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox24.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox24.Location = New System.Drawing.Point(272, 7)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox24.TabIndex = 12
        Me.CheckBox24.Text = "非胆"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Checked = True
        Me.RadioButton35.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton35.Location = New System.Drawing.Point(237, 7)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton35.TabIndex = 11
        Me.RadioButton35.TabStop = True
        Me.RadioButton35.Text = "小"
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton36.Location = New System.Drawing.Point(202, 7)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton36.TabIndex = 10
        Me.RadioButton36.Text = "大"
        Me.RadioButton36.UseVisualStyleBackColor = True
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(114, 5)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(77, 21)
        Me.TextBox11.TabIndex = 1
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(9, 9)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(41, 12)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "合跨合"
        '
        'Panel最大号
        '
        Me.Panel最大号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel最大号.Controls.Add(Me.CheckBox21)
        Me.Panel最大号.Controls.Add(Me.RadioButton29)
        Me.Panel最大号.Controls.Add(Me.RadioButton30)
        Me.Panel最大号.Controls.Add(Me.TextBox8)
        Me.Panel最大号.Controls.Add(Me.Label42)
        Me.Panel最大号.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel最大号.Location = New System.Drawing.Point(16, 302)
        Me.Panel最大号.Name = "Panel最大号"
        Me.Panel最大号.Size = New System.Drawing.Size(363, 30)
        Me.Panel最大号.TabIndex = 9
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Checked = True
        Me.CheckBox21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox21.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox21.Location = New System.Drawing.Point(292, 6)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox21.TabIndex = 12
        Me.CheckBox21.Text = "非胆"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Checked = True
        Me.RadioButton29.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton29.Location = New System.Drawing.Point(234, 6)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton29.TabIndex = 11
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.Text = "小"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton30.Location = New System.Drawing.Point(191, 6)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton30.TabIndex = 10
        Me.RadioButton30.Text = "大"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(103, 3)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(77, 21)
        Me.TextBox8.TabIndex = 1
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(9, 8)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(41, 12)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "最大号"
        '
        'Panel中间号
        '
        Me.Panel中间号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel中间号.Controls.Add(Me.CheckBox20)
        Me.Panel中间号.Controls.Add(Me.RadioButton27)
        Me.Panel中间号.Controls.Add(Me.RadioButton28)
        Me.Panel中间号.Controls.Add(Me.TextBox7)
        Me.Panel中间号.Controls.Add(Me.Label41)
        Me.Panel中间号.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel中间号.Location = New System.Drawing.Point(16, 272)
        Me.Panel中间号.Name = "Panel中间号"
        Me.Panel中间号.Size = New System.Drawing.Size(363, 30)
        Me.Panel中间号.TabIndex = 10
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Checked = True
        Me.CheckBox20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox20.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox20.Location = New System.Drawing.Point(292, 7)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox20.TabIndex = 12
        Me.CheckBox20.Text = "非胆"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Checked = True
        Me.RadioButton27.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton27.Location = New System.Drawing.Point(234, 7)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton27.TabIndex = 11
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.Text = "小"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton28.Location = New System.Drawing.Point(191, 7)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton28.TabIndex = 10
        Me.RadioButton28.Text = "大"
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(103, 5)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(77, 21)
        Me.TextBox7.TabIndex = 1
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(9, 10)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(41, 12)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "中间号"
        '
        'Panel最小号
        '
        Me.Panel最小号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel最小号.Controls.Add(Me.CheckBox19)
        Me.Panel最小号.Controls.Add(Me.RadioButton25)
        Me.Panel最小号.Controls.Add(Me.RadioButton26)
        Me.Panel最小号.Controls.Add(Me.TextBox6)
        Me.Panel最小号.Controls.Add(Me.Label40)
        Me.Panel最小号.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel最小号.Location = New System.Drawing.Point(16, 242)
        Me.Panel最小号.Name = "Panel最小号"
        Me.Panel最小号.Size = New System.Drawing.Size(363, 30)
        Me.Panel最小号.TabIndex = 11
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Checked = True
        Me.CheckBox19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox19.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox19.Location = New System.Drawing.Point(292, 8)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox19.TabIndex = 12
        Me.CheckBox19.Text = "非胆"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Checked = True
        Me.RadioButton25.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton25.Location = New System.Drawing.Point(234, 8)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton25.TabIndex = 11
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.Text = "小"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton26.Location = New System.Drawing.Point(191, 8)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton26.TabIndex = 10
        Me.RadioButton26.Text = "大"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(103, 5)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(77, 21)
        Me.TextBox6.TabIndex = 1
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(9, 10)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(41, 12)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "最小号"
        '
        'Panel杀号
        '
        Me.Panel杀号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel杀号.Controls.Add(Me.CheckBox46)
        Me.Panel杀号.Controls.Add(Me.TextBox36)
        Me.Panel杀号.Controls.Add(Me.RadioButton79)
        Me.Panel杀号.Controls.Add(Me.Label13)
        Me.Panel杀号.Controls.Add(Me.RadioButton80)
        Me.Panel杀号.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel杀号.Location = New System.Drawing.Point(385, 152)
        Me.Panel杀号.Name = "Panel杀号"
        Me.Panel杀号.Size = New System.Drawing.Size(363, 30)
        Me.Panel杀号.TabIndex = 18
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Checked = True
        Me.CheckBox46.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox46.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox46.Location = New System.Drawing.Point(272, 9)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox46.TabIndex = 9
        Me.CheckBox46.Text = "非胆"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox36.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(114, 6)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(77, 21)
        Me.TextBox36.TabIndex = 1
        '
        'RadioButton79
        '
        Me.RadioButton79.AutoSize = True
        Me.RadioButton79.Checked = True
        Me.RadioButton79.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton79.Location = New System.Drawing.Point(237, 9)
        Me.RadioButton79.Name = "RadioButton79"
        Me.RadioButton79.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton79.TabIndex = 8
        Me.RadioButton79.TabStop = True
        Me.RadioButton79.Text = "小"
        Me.RadioButton79.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(9, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 12)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "杀号"
        '
        'RadioButton80
        '
        Me.RadioButton80.AutoSize = True
        Me.RadioButton80.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton80.Location = New System.Drawing.Point(202, 9)
        Me.RadioButton80.Name = "RadioButton80"
        Me.RadioButton80.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton80.TabIndex = 7
        Me.RadioButton80.Text = "大"
        Me.RadioButton80.UseVisualStyleBackColor = True
        '
        'Panel跨度
        '
        Me.Panel跨度.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel跨度.Controls.Add(Me.CheckBox15)
        Me.Panel跨度.Controls.Add(Me.RadioButton17)
        Me.Panel跨度.Controls.Add(Me.RadioButton18)
        Me.Panel跨度.Controls.Add(Me.TextBox5)
        Me.Panel跨度.Controls.Add(Me.Label24)
        Me.Panel跨度.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel跨度.Location = New System.Drawing.Point(16, 212)
        Me.Panel跨度.Name = "Panel跨度"
        Me.Panel跨度.Size = New System.Drawing.Size(363, 30)
        Me.Panel跨度.TabIndex = 16
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Checked = True
        Me.CheckBox15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox15.Location = New System.Drawing.Point(292, 6)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox15.TabIndex = 12
        Me.CheckBox15.Text = "非胆"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Checked = True
        Me.RadioButton17.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton17.Location = New System.Drawing.Point(234, 6)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton17.TabIndex = 11
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "小"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton18.Location = New System.Drawing.Point(191, 6)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton18.TabIndex = 10
        Me.RadioButton18.Text = "大"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(103, 3)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(77, 21)
        Me.TextBox5.TabIndex = 1
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(9, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 12)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "跨度"
        '
        'Panel和尾
        '
        Me.Panel和尾.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel和尾.Controls.Add(Me.CheckBox14)
        Me.Panel和尾.Controls.Add(Me.RadioButton15)
        Me.Panel和尾.Controls.Add(Me.RadioButton16)
        Me.Panel和尾.Controls.Add(Me.TextBox4)
        Me.Panel和尾.Controls.Add(Me.Label20)
        Me.Panel和尾.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel和尾.Location = New System.Drawing.Point(16, 182)
        Me.Panel和尾.Name = "Panel和尾"
        Me.Panel和尾.Size = New System.Drawing.Size(363, 30)
        Me.Panel和尾.TabIndex = 17
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Checked = True
        Me.CheckBox14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox14.Location = New System.Drawing.Point(292, 7)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox14.TabIndex = 12
        Me.CheckBox14.Text = "非胆"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Checked = True
        Me.RadioButton15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton15.Location = New System.Drawing.Point(234, 7)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton15.TabIndex = 11
        Me.RadioButton15.TabStop = True
    End Sub

End Class
