Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        '
        'RadioButton15
        '
        RadioButton15.Text = "否"
        RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        RadioButton16.AutoSize = True
        RadioButton16.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton16.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton16.Location = New System.Drawing.Point(191, 7)
        RadioButton16.Name = "RadioButton16"
        RadioButton16.Size = New System.Drawing.Size(35, 16)
        RadioButton16.TabIndex = 10
        RadioButton16.Text = "是"
        RadioButton16.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        TextBox4.BackColor = System.Drawing.Color.LightYellow
        TextBox4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox4.Location = New System.Drawing.Point(103, 3)
        TextBox4.Name = "TextBox4"
        TextBox4.Size = New System.Drawing.Size(77, 21)
        TextBox4.TabIndex = 1
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Label20.Location = New System.Drawing.Point(9, 8)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(29, 12)
        Label20.TabIndex = 0
        Label20.Text = "共："
        '
        'Panel胆码
        '
        Panel胆码.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel胆码.Controls.Add(CheckBox12)
        Panel胆码.Controls.Add(TextBox2)
        Panel胆码.Controls.Add(RadioButton12)
        Panel胆码.Controls.Add(Label12)
        Panel胆码.Controls.Add(RadioButton11)
        Panel胆码.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Panel胆码.Location = New System.Drawing.Point(16, 152)
        Panel胆码.Name = "Panel胆码"
        Panel胆码.Size = New System.Drawing.Size(363, 30)
        Panel胆码.TabIndex = 19
        '
        'CheckBox12
        '
        CheckBox12.AutoSize = True
        CheckBox12.Checked = True
        CheckBox12.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        CheckBox12.Location = New System.Drawing.Point(292, 8)
        CheckBox12.Name = "CheckBox12"
        CheckBox12.Size = New System.Drawing.Size(48, 16)
        CheckBox12.TabIndex = 9
        CheckBox12.Text = "全奇"
        CheckBox12.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        TextBox2.BackColor = System.Drawing.Color.LightYellow
        TextBox2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox2.Location = New System.Drawing.Point(103, 5)
        TextBox2.Name = "TextBox2"
        TextBox2.Size = New System.Drawing.Size(77, 21)
        TextBox2.TabIndex = 1
        '
        'RadioButton12
        '
        RadioButton12.AutoSize = True
        RadioButton12.Checked = True
        RadioButton12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton12.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton12.Location = New System.Drawing.Point(234, 8)
        RadioButton12.Name = "RadioButton12"
        RadioButton12.Size = New System.Drawing.Size(35, 16)
        RadioButton12.TabIndex = 8
        RadioButton12.TabStop = True
        RadioButton12.Text = "否"
        RadioButton12.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Label12.Location = New System.Drawing.Point(9, 10)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(29, 12)
        Label12.TabIndex = 0
        Label12.Text = "共："
        '
        'RadioButton11
        '
        RadioButton11.AutoSize = True
        RadioButton11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton11.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton11.Location = New System.Drawing.Point(191, 8)
        RadioButton11.Name = "RadioButton11"
        RadioButton11.Size = New System.Drawing.Size(35, 16)
        RadioButton11.TabIndex = 7
        RadioButton11.Text = "是"
        RadioButton11.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        TabPage8.Controls.Add(Panel39)
        TabPage8.Controls.Add(Panel32)
        TabPage8.Controls.Add(Panel33)
        TabPage8.Controls.Add(Panel34)
        TabPage8.Controls.Add(Panel35)
        TabPage8.Controls.Add(Panel30)
        TabPage8.Controls.Add(Panel31)
        TabPage8.Controls.Add(Panel23)
        TabPage8.Controls.Add(Panel21)
        TabPage8.Controls.Add(Panel17)
        TabPage8.Controls.Add(Panel18)
        TabPage8.Controls.Add(Panel19)
        TabPage8.Controls.Add(Panel11)
        TabPage8.Controls.Add(Panel12)
        TabPage8.Controls.Add(Panel13)
        TabPage8.Controls.Add(GroupBox12)
        TabPage8.Controls.Add(Panel4)
        TabPage8.Controls.Add(Panel9)
        TabPage8.Controls.Add(Panel10)
        TabPage8.Controls.Add(Panel和值)
        TabPage8.Controls.Add(Panel合数和)
        TabPage8.Controls.Add(Panel质数和)
        TabPage8.Controls.Add(Panel偶数和)
        TabPage8.Controls.Add(Panel奇数和)
        TabPage8.Controls.Add(Panel大数和)
        TabPage8.Controls.Add(Panel小数和)
        TabPage8.Location = New System.Drawing.Point(4, 49)
        TabPage8.Name = "TabPage8"
        TabPage8.Padding = New System.Windows.Forms.Padding(3)
        TabPage8.Size = New System.Drawing.Size(844, 551)
        TabPage8.TabIndex = 1
        TabPage8.Text = "定位"
        '
        'Panel39
        '
        Panel39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel39.Controls.Add(CheckBox131)
        Panel39.Controls.Add(RadioButton131)
        Panel39.Controls.Add(RadioButton132)
        Panel39.Controls.Add(TextBox122)
        Panel39.Controls.Add(Label237)
        Panel39.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Panel39.Location = New System.Drawing.Point(566, 377)
        Panel39.Name = "Panel39"
        Panel39.Size = New System.Drawing.Size(263, 35)
        Panel39.TabIndex = 53
        '
        'CheckBox131
        '
        CheckBox131.AutoSize = True
        CheckBox131.Checked = True
        CheckBox131.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox131.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        CheckBox131.Location = New System.Drawing.Point(206, 11)
        CheckBox131.Name = "CheckBox131"
        CheckBox131.Size = New System.Drawing.Size(48, 16)
        CheckBox131.TabIndex = 12
        CheckBox131.Text = "全奇"
        CheckBox131.UseVisualStyleBackColor = True
        '
        'RadioButton131
        '
        RadioButton131.AutoSize = True
        RadioButton131.Checked = True
        RadioButton131.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton131.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton131.Location = New System.Drawing.Point(171, 11)
        RadioButton131.Name = "RadioButton131"
        RadioButton131.Size = New System.Drawing.Size(35, 16)
        RadioButton131.TabIndex = 11
        RadioButton131.TabStop = True
        RadioButton131.Text = "否"
        RadioButton131.UseVisualStyleBackColor = True
        '
        'RadioButton132
        '
        RadioButton132.AutoSize = True
        RadioButton132.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton132.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton132.Location = New System.Drawing.Point(136, 11)
        RadioButton132.Name = "RadioButton132"
        RadioButton132.Size = New System.Drawing.Size(35, 16)
        RadioButton132.TabIndex = 10
        RadioButton132.Text = "是"
        RadioButton132.UseVisualStyleBackColor = True
        '
        'TextBox122
        '
        TextBox122.BackColor = System.Drawing.Color.LightYellow
        TextBox122.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox122.Location = New System.Drawing.Point(66, 9)
        TextBox122.Name = "TextBox122"
        TextBox122.Size = New System.Drawing.Size(70, 21)
        TextBox122.TabIndex = 1
        '
        'Label237
        '
        Label237.AutoSize = True
        Label237.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label237.ForeColor = System.Drawing.SystemColors.ControlText
        Label237.Location = New System.Drawing.Point(3, 13)
        Label237.Name = "Label237"
        Label237.Size = New System.Drawing.Size(41, 12)
        Label237.TabIndex = 0
        Label237.Text = "第11位"
        '
        'Panel32
        '
        Panel32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel32.Controls.Add(CheckBox124)
        Panel32.Controls.Add(RadioButton117)
        Panel32.Controls.Add(RadioButton118)
        Panel32.Controls.Add(TextBox115)
        Panel32.Controls.Add(Label230)
        Panel32.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Panel32.Location = New System.Drawing.Point(566, 342)
        Panel32.Name = "Panel32"
        Panel32.Size = New System.Drawing.Size(263, 35)
        Panel32.TabIndex = 52
        '
        'CheckBox124
        '
        CheckBox124.AutoSize = True
        CheckBox124.Checked = True
        CheckBox124.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox124.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        CheckBox124.Location = New System.Drawing.Point(206, 11)
        CheckBox124.Name = "CheckBox124"
        CheckBox124.Size = New System.Drawing.Size(48, 16)
        CheckBox124.TabIndex = 12
        CheckBox124.Text = "全奇"
        CheckBox124.UseVisualStyleBackColor = True
        '
        'RadioButton117
        '
        RadioButton117.AutoSize = True
        RadioButton117.Checked = True
        RadioButton117.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton117.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton117.Location = New System.Drawing.Point(171, 11)
        RadioButton117.Name = "RadioButton117"
        RadioButton117.Size = New System.Drawing.Size(35, 16)
        RadioButton117.TabIndex = 11
        RadioButton117.TabStop = True
        RadioButton117.Text = "否"
        RadioButton117.UseVisualStyleBackColor = True
        '
        'RadioButton118
        '
        RadioButton118.AutoSize = True
        RadioButton118.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton118.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton118.Location = New System.Drawing.Point(136, 11)
        RadioButton118.Name = "RadioButton118"
        RadioButton118.Size = New System.Drawing.Size(35, 16)
        RadioButton118.TabIndex = 10
        RadioButton118.Text = "是"
        RadioButton118.UseVisualStyleBackColor = True
        '
        'TextBox115
        '
        TextBox115.BackColor = System.Drawing.Color.LightYellow
        TextBox115.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox115.Location = New System.Drawing.Point(66, 9)
        TextBox115.Name = "TextBox115"
        TextBox115.Size = New System.Drawing.Size(70, 21)
        TextBox115.TabIndex = 1
        '
        'Label230
        '
        Label230.AutoSize = True
        Label230.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label230.ForeColor = System.Drawing.SystemColors.ControlText
        Label230.Location = New System.Drawing.Point(3, 13)
        Label230.Name = "Label230"
        Label230.Size = New System.Drawing.Size(41, 12)
        Label230.TabIndex = 0
        Label230.Text = "第10位"
        '
        'Panel33
        '
        Panel33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel33.Controls.Add(CheckBox125)
        Panel33.Controls.Add(RadioButton119)
        Panel33.Controls.Add(RadioButton120)
        Panel33.Controls.Add(TextBox116)
        Panel33.Controls.Add(Label231)
        Panel33.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Panel33.Location = New System.Drawing.Point(566, 307)
        Panel33.Name = "Panel33"
        Panel33.Size = New System.Drawing.Size(263, 35)
        Panel33.TabIndex = 51
        '
        'CheckBox125
        '
        CheckBox125.AutoSize = True
        CheckBox125.Checked = True
        CheckBox125.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox125.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        CheckBox125.Location = New System.Drawing.Point(206, 11)
        CheckBox125.Name = "CheckBox125"
        CheckBox125.Size = New System.Drawing.Size(48, 16)
        CheckBox125.TabIndex = 12
        CheckBox125.Text = "全奇"
        CheckBox125.UseVisualStyleBackColor = True
        '
        'RadioButton119
        '
        RadioButton119.AutoSize = True
        RadioButton119.Checked = True
        RadioButton119.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton119.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton119.Location = New System.Drawing.Point(171, 11)
        RadioButton119.Name = "RadioButton119"
        RadioButton119.Size = New System.Drawing.Size(35, 16)
        RadioButton119.TabIndex = 11
        RadioButton119.TabStop = True
        RadioButton119.Text = "否"
        RadioButton119.UseVisualStyleBackColor = True
        '
        'RadioButton120
        '
        RadioButton120.AutoSize = True
        RadioButton120.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton120.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton120.Location = New System.Drawing.Point(136, 11)
        RadioButton120.Name = "RadioButton120"
        RadioButton120.Size = New System.Drawing.Size(35, 16)
        RadioButton120.TabIndex = 10
        RadioButton120.Text = "是"
        RadioButton120.UseVisualStyleBackColor = True
        '
        'TextBox116
        '
        TextBox116.BackColor = System.Drawing.Color.LightYellow
        TextBox116.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox116.Location = New System.Drawing.Point(66, 9)
        TextBox116.Name = "TextBox116"
        TextBox116.Size = New System.Drawing.Size(70, 21)
        TextBox116.TabIndex = 1
        '
        'Label231
        '
        Label231.AutoSize = True
        Label231.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label231.ForeColor = System.Drawing.SystemColors.ControlText
        Label231.Location = New System.Drawing.Point(3, 13)
        Label231.Name = "Label231"
        Label231.Size = New System.Drawing.Size(41, 12)
        Label231.TabIndex = 0
        Label231.Text = "第09位"
        '
        'Panel34
        '
        Panel34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel34.Controls.Add(CheckBox126)
        Panel34.Controls.Add(RadioButton121)
        Panel34.Controls.Add(RadioButton122)
        Panel34.Controls.Add(TextBox117)
        Panel34.Controls.Add(Label232)
        Panel34.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Panel34.Location = New System.Drawing.Point(566, 272)
        Panel34.Name = "Panel34"
        Panel34.Size = New System.Drawing.Size(263, 35)
        Panel34.TabIndex = 50
        '
        'CheckBox126
        '
        CheckBox126.AutoSize = True
        CheckBox126.Checked = True
        CheckBox126.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox126.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        CheckBox126.Location = New System.Drawing.Point(206, 11)
        CheckBox126.Name = "CheckBox126"
        CheckBox126.Size = New System.Drawing.Size(48, 16)
        CheckBox126.TabIndex = 12
        CheckBox126.Text = "全奇"
        CheckBox126.UseVisualStyleBackColor = True
        '
        'RadioButton121
        '
        RadioButton121.AutoSize = True
        RadioButton121.Checked = True
        RadioButton121.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton121.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton121.Location = New System.Drawing.Point(171, 11)
        RadioButton121.Name = "RadioButton121"
        RadioButton121.Size = New System.Drawing.Size(35, 16)
        RadioButton121.TabIndex = 11
        RadioButton121.TabStop = True
        RadioButton121.Text = "否"
        RadioButton121.UseVisualStyleBackColor = True
        '
        'RadioButton122
        '
        RadioButton122.AutoSize = True
        RadioButton122.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton122.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton122.Location = New System.Drawing.Point(136, 11)
        RadioButton122.Name = "RadioButton122"
        RadioButton122.Size = New System.Drawing.Size(35, 16)
        RadioButton122.TabIndex = 10
        RadioButton122.Text = "是"
        RadioButton122.UseVisualStyleBackColor = True
        '
        'TextBox117
        '
        TextBox117.BackColor = System.Drawing.Color.LightYellow
        TextBox117.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox117.Location = New System.Drawing.Point(66, 9)
        TextBox117.Name = "TextBox117"
        TextBox117.Size = New System.Drawing.Size(70, 21)
        TextBox117.TabIndex = 1
        '
        'Label232
        '
        Label232.AutoSize = True
        Label232.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label232.ForeColor = System.Drawing.SystemColors.ControlText
        Label232.Location = New System.Drawing.Point(3, 13)
        Label232.Name = "Label232"
        Label232.Size = New System.Drawing.Size(41, 12)
        Label232.TabIndex = 0
        Label232.Text = "第08位"
        '
        'Panel35
        '
        Panel35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel35.Controls.Add(CheckBox127)
        Panel35.Controls.Add(RadioButton123)
        Panel35.Controls.Add(RadioButton124)
        Panel35.Controls.Add(TextBox118)
        Panel35.Controls.Add(Label233)
        Panel35.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Panel35.Location = New System.Drawing.Point(566, 237)
        Panel35.Name = "Panel35"
        Panel35.Size = New System.Drawing.Size(263, 35)
        Panel35.TabIndex = 49
        '
        'CheckBox127
        '
        CheckBox127.AutoSize = True
        CheckBox127.Checked = True
        CheckBox127.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox127.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        CheckBox127.Location = New System.Drawing.Point(206, 11)
        CheckBox127.Name = "CheckBox127"
        CheckBox127.Size = New System.Drawing.Size(48, 16)
        CheckBox127.TabIndex = 12
        CheckBox127.Text = "全奇"
        CheckBox127.UseVisualStyleBackColor = True
        '
        'RadioButton123
        '
        RadioButton123.AutoSize = True
        RadioButton123.Checked = True
        RadioButton123.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton123.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton123.Location = New System.Drawing.Point(171, 11)
        RadioButton123.Name = "RadioButton123"
        RadioButton123.Size = New System.Drawing.Size(35, 16)
        RadioButton123.TabIndex = 11
        RadioButton123.TabStop = True
        RadioButton123.Text = "否"
        RadioButton123.UseVisualStyleBackColor = True
        '
        'RadioButton124
        '
        RadioButton124.AutoSize = True
        RadioButton124.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton124.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton124.Location = New System.Drawing.Point(136, 11)
        RadioButton124.Name = "RadioButton124"
        RadioButton124.Size = New System.Drawing.Size(35, 16)
        RadioButton124.TabIndex = 10
        RadioButton124.Text = "是"
        RadioButton124.UseVisualStyleBackColor = True
        '
        'TextBox118
        '
        TextBox118.BackColor = System.Drawing.Color.LightYellow
        TextBox118.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox118.Location = New System.Drawing.Point(66, 9)
        TextBox118.Name = "TextBox118"
        TextBox118.Size = New System.Drawing.Size(70, 21)
        TextBox118.TabIndex = 1
        '
        'Label233
        '
        Label233.AutoSize = True
        Label233.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label233.ForeColor = System.Drawing.SystemColors.ControlText
        Label233.Location = New System.Drawing.Point(3, 13)
        Label233.Name = "Label233"
        Label233.Size = New System.Drawing.Size(41, 12)
        Label233.TabIndex = 0
        Label233.Text = "第07位"
        '
        'Panel30
        '
        Panel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel30.Controls.Add(CheckBox122)
        Panel30.Controls.Add(RadioButton113)
        Panel30.Controls.Add(RadioButton114)
        Panel30.Controls.Add(TextBox113)
        Panel30.Controls.Add(Label228)
        Panel30.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Panel30.Location = New System.Drawing.Point(566, 202)
        Panel30.Name = "Panel30"
        Panel30.Size = New System.Drawing.Size(263, 35)
        Panel30.TabIndex = 48
        '
        'CheckBox122
        '
        CheckBox122.AutoSize = True
        CheckBox122.Checked = True
        CheckBox122.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox122.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        CheckBox122.Location = New System.Drawing.Point(206, 11)
        CheckBox122.Name = "CheckBox122"
        CheckBox122.Size = New System.Drawing.Size(48, 16)
        CheckBox122.TabIndex = 12
        CheckBox122.Text = "全奇"
        CheckBox122.UseVisualStyleBackColor = True
        '
        'RadioButton113
        '
        RadioButton113.AutoSize = True
        RadioButton113.Checked = True
        RadioButton113.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton113.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton113.Location = New System.Drawing.Point(171, 11)
        RadioButton113.Name = "RadioButton113"
        RadioButton113.Size = New System.Drawing.Size(35, 16)
        RadioButton113.TabIndex = 11
        RadioButton113.TabStop = True
        RadioButton113.Text = "否"
        RadioButton113.UseVisualStyleBackColor = True
        '
        'RadioButton114
        '
        RadioButton114.AutoSize = True
        RadioButton114.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton114.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton114.Location = New System.Drawing.Point(136, 11)
        RadioButton114.Name = "RadioButton114"
        RadioButton114.Size = New System.Drawing.Size(35, 16)
        RadioButton114.TabIndex = 10
        RadioButton114.Text = "是"
        RadioButton114.UseVisualStyleBackColor = True
        '
        'TextBox113
        '
        TextBox113.BackColor = System.Drawing.Color.LightYellow
        TextBox113.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox113.Location = New System.Drawing.Point(66, 9)
        TextBox113.Name = "TextBox113"
        TextBox113.Size = New System.Drawing.Size(70, 21)
        TextBox113.TabIndex = 1
        '
        'Label228
        '
        Label228.AutoSize = True
        Label228.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label228.ForeColor = System.Drawing.SystemColors.ControlText
        Label228.Location = New System.Drawing.Point(3, 13)
        Label228.Name = "Label228"
        Label228.Size = New System.Drawing.Size(41, 12)
        Label228.TabIndex = 0
        Label228.Text = "第06位"
        '
        'Panel31
        '
        Panel31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel31.Controls.Add(CheckBox123)
        Panel31.Controls.Add(RadioButton115)
        Panel31.Controls.Add(RadioButton116)
        Panel31.Controls.Add(TextBox114)
        Panel31.Controls.Add(Label229)
        Panel31.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Panel31.Location = New System.Drawing.Point(566, 167)
        Panel31.Name = "Panel31"
        Panel31.Size = New System.Drawing.Size(263, 35)
        Panel31.TabIndex = 47
        '
        'CheckBox123
        '
        CheckBox123.AutoSize = True
        CheckBox123.Checked = True
        CheckBox123.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox123.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        CheckBox123.Location = New System.Drawing.Point(206, 11)
        CheckBox123.Name = "CheckBox123"
        CheckBox123.Size = New System.Drawing.Size(48, 16)
        CheckBox123.TabIndex = 12
        CheckBox123.Text = "全奇"
        CheckBox123.UseVisualStyleBackColor = True
        '
        'RadioButton115
        '
        RadioButton115.AutoSize = True
        RadioButton115.Checked = True
        RadioButton115.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton115.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton115.Location = New System.Drawing.Point(171, 11)
        RadioButton115.Name = "RadioButton115"
        RadioButton115.Size = New System.Drawing.Size(35, 16)
        RadioButton115.TabIndex = 11
        RadioButton115.TabStop = True
        RadioButton115.Text = "否"
        RadioButton115.UseVisualStyleBackColor = True
        '
        'RadioButton116
        '
        RadioButton116.AutoSize = True
        RadioButton116.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton116.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton116.Location = New System.Drawing.Point(136, 11)
        RadioButton116.Name = "RadioButton116"
        RadioButton116.Size = New System.Drawing.Size(35, 16)
        RadioButton116.TabIndex = 10
        RadioButton116.Text = "是"
        RadioButton116.UseVisualStyleBackColor = True
        '
        'TextBox114
        '
        TextBox114.BackColor = System.Drawing.Color.LightYellow
        TextBox114.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox114.Location = New System.Drawing.Point(66, 9)
        TextBox114.Name = "TextBox114"
        TextBox114.Size = New System.Drawing.Size(70, 21)
        TextBox114.TabIndex = 1
        '
        'Label229
        '
        Label229.AutoSize = True
        Label229.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label229.ForeColor = System.Drawing.SystemColors.ControlText
        Label229.Location = New System.Drawing.Point(3, 13)
        Label229.Name = "Label229"
        Label229.Size = New System.Drawing.Size(41, 12)
        Label229.TabIndex = 0
        Label229.Text = "第05位"
        '
        'Panel23
        '
        Panel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel23.Controls.Add(CheckBox52)
        Panel23.Controls.Add(RadioButton73)
        Panel23.Controls.Add(RadioButton74)
        Panel23.Controls.Add(TextBox106)
        Panel23.Controls.Add(Label100)
        Panel23.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Panel23.Location = New System.Drawing.Point(566, 132)
        Panel23.Name = "Panel23"
        Panel23.Size = New System.Drawing.Size(263, 35)
        Panel23.TabIndex = 46
        '
        'CheckBox52
        '
        CheckBox52.AutoSize = True
        CheckBox52.Checked = True
        CheckBox52.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox52.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        CheckBox52.Location = New System.Drawing.Point(206, 11)
        CheckBox52.Name = "CheckBox52"
        CheckBox52.Size = New System.Drawing.Size(48, 16)
        CheckBox52.TabIndex = 12
        CheckBox52.Text = "全奇"
        CheckBox52.UseVisualStyleBackColor = True
        '
        'RadioButton73
        '
        RadioButton73.AutoSize = True
        RadioButton73.Checked = True
        RadioButton73.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton73.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton73.Location = New System.Drawing.Point(171, 11)
        RadioButton73.Name = "RadioButton73"
        RadioButton73.Size = New System.Drawing.Size(35, 16)
        RadioButton73.TabIndex = 11
        RadioButton73.TabStop = True
        RadioButton73.Text = "否"
        RadioButton73.UseVisualStyleBackColor = True
        '
        'RadioButton74
        '
        RadioButton74.AutoSize = True
        RadioButton74.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton74.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton74.Location = New System.Drawing.Point(136, 11)
        RadioButton74.Name = "RadioButton74"
        RadioButton74.Size = New System.Drawing.Size(35, 16)
        RadioButton74.TabIndex = 10
        RadioButton74.Text = "是"
        RadioButton74.UseVisualStyleBackColor = True
        '
        'TextBox106
        '
        TextBox106.BackColor = System.Drawing.Color.LightYellow
        TextBox106.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox106.Location = New System.Drawing.Point(66, 9)
        TextBox106.Name = "TextBox106"
        TextBox106.Size = New System.Drawing.Size(70, 21)
        TextBox106.TabIndex = 1
        '
        'Label100
        '
        Label100.AutoSize = True
        Label100.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label100.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub
End Class
