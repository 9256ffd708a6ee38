Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Label100.Location = New System.Drawing.Point(3, 13)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(41, 12)
        Label100.TabIndex = 0
        Label100.Text = "红球："
        '
        'Panel21
        '
        Panel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel21.Controls.Add(CheckBox51)
        Panel21.Controls.Add(RadioButton71)
        Panel21.Controls.Add(RadioButton72)
        Panel21.Controls.Add(TextBox43)
        Panel21.Controls.Add(Label39)
        Panel21.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Panel21.Location = New System.Drawing.Point(566, 97)
        Panel21.Name = "Panel21"
        Panel21.Size = New System.Drawing.Size(263, 35)
        Panel21.TabIndex = 45
        '
        'CheckBox51
        '
        CheckBox51.AutoSize = True
        CheckBox51.Checked = True
        CheckBox51.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox51.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        CheckBox51.Location = New System.Drawing.Point(206, 11)
        CheckBox51.Name = "CheckBox51"
        CheckBox51.Size = New System.Drawing.Size(48, 16)
        CheckBox51.TabIndex = 12
        CheckBox51.Text = "复式"
        CheckBox51.UseVisualStyleBackColor = True
        '
        'RadioButton71
        '
        RadioButton71.AutoSize = True
        RadioButton71.Checked = True
        RadioButton71.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton71.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton71.Location = New System.Drawing.Point(171, 11)
        RadioButton71.Name = "RadioButton71"
        RadioButton71.Size = New System.Drawing.Size(35, 16)
        RadioButton71.TabIndex = 11
        RadioButton71.TabStop = True
        RadioButton71.Text = "是"
        RadioButton71.UseVisualStyleBackColor = True
        '
        'RadioButton72
        '
        RadioButton72.AutoSize = True
        RadioButton72.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton72.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton72.Location = New System.Drawing.Point(136, 11)
        RadioButton72.Name = "RadioButton72"
        RadioButton72.Size = New System.Drawing.Size(35, 16)
        RadioButton72.TabIndex = 10
        RadioButton72.Text = "否"
        RadioButton72.UseVisualStyleBackColor = True
        '
        'TextBox43
        '
        TextBox43.BackColor = System.Drawing.Color.LightYellow
        TextBox43.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox43.Location = New System.Drawing.Point(66, 9)
        TextBox43.Name = "TextBox43"
        TextBox43.Size = New System.Drawing.Size(70, 21)
        TextBox43.TabIndex = 1
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Label39.Location = New System.Drawing.Point(3, 13)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(41, 12)
        Label39.TabIndex = 0
        Label39.Text = "红球："
        '
        'Panel17
        '
        Panel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel17.Controls.Add(CheckBox29)
        Panel17.Controls.Add(RadioButton55)
        Panel17.Controls.Add(RadioButton56)
        Panel17.Controls.Add(TextBox21)
        Panel17.Controls.Add(Label49)
        Panel17.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Panel17.Location = New System.Drawing.Point(566, 483)
        Panel17.Name = "Panel17"
        Panel17.Size = New System.Drawing.Size(263, 35)
        Panel17.TabIndex = 44
        '
        'CheckBox29
        '
        CheckBox29.AutoSize = True
        CheckBox29.Checked = True
        CheckBox29.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox29.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        CheckBox29.Location = New System.Drawing.Point(206, 8)
        CheckBox29.Name = "CheckBox29"
        CheckBox29.Size = New System.Drawing.Size(48, 16)
        CheckBox29.TabIndex = 12
        CheckBox29.Text = "复式"
        CheckBox29.UseVisualStyleBackColor = True
        '
        'RadioButton55
        '
        RadioButton55.AutoSize = True
        RadioButton55.Checked = True
        RadioButton55.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton55.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton55.Location = New System.Drawing.Point(171, 8)
        RadioButton55.Name = "RadioButton55"
        RadioButton55.Size = New System.Drawing.Size(35, 16)
        RadioButton55.TabIndex = 11
        RadioButton55.TabStop = True
        RadioButton55.Text = "是"
        RadioButton55.UseVisualStyleBackColor = True
        '
        'RadioButton56
        '
        RadioButton56.AutoSize = True
        RadioButton56.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton56.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton56.Location = New System.Drawing.Point(136, 8)
        RadioButton56.Name = "RadioButton56"
        RadioButton56.Size = New System.Drawing.Size(35, 16)
        RadioButton56.TabIndex = 10
        RadioButton56.Text = "否"
        RadioButton56.UseVisualStyleBackColor = True
        '
        'TextBox21
        '
        TextBox21.BackColor = System.Drawing.Color.LightYellow
        TextBox21.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox21.Location = New System.Drawing.Point(66, 6)
        TextBox21.Name = "TextBox21"
        TextBox21.Size = New System.Drawing.Size(70, 21)
        TextBox21.TabIndex = 1
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Label49.Location = New System.Drawing.Point(3, 10)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(41, 12)
        Label49.TabIndex = 0
        Label49.Text = "红球："
        '
        'Panel18
        '
        Panel18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel18.Controls.Add(CheckBox30)
        Panel18.Controls.Add(RadioButton57)
        Panel18.Controls.Add(RadioButton58)
        Panel18.Controls.Add(TextBox22)
        Panel18.Controls.Add(Label50)
        Panel18.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Panel18.Location = New System.Drawing.Point(566, 448)
        Panel18.Name = "Panel18"
        Panel18.Size = New System.Drawing.Size(263, 35)
        Panel18.TabIndex = 43
        '
        'CheckBox30
        '
        CheckBox30.AutoSize = True
        CheckBox30.Checked = True
        CheckBox30.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox30.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        CheckBox30.Location = New System.Drawing.Point(206, 8)
        CheckBox30.Name = "CheckBox30"
        CheckBox30.Size = New System.Drawing.Size(48, 16)
        CheckBox30.TabIndex = 12
        CheckBox30.Text = "复式"
        CheckBox30.UseVisualStyleBackColor = True
        '
        'RadioButton57
        '
        RadioButton57.AutoSize = True
        RadioButton57.Checked = True
        RadioButton57.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton57.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton57.Location = New System.Drawing.Point(171, 8)
        RadioButton57.Name = "RadioButton57"
        RadioButton57.Size = New System.Drawing.Size(35, 16)
        RadioButton57.TabIndex = 11
        RadioButton57.TabStop = True
        RadioButton57.Text = "是"
        RadioButton57.UseVisualStyleBackColor = True
        '
        'RadioButton58
        '
        RadioButton58.AutoSize = True
        RadioButton58.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton58.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton58.Location = New System.Drawing.Point(136, 8)
        RadioButton58.Name = "RadioButton58"
        RadioButton58.Size = New System.Drawing.Size(35, 16)
        RadioButton58.TabIndex = 10
        RadioButton58.Text = "否"
        RadioButton58.UseVisualStyleBackColor = True
        '
        'TextBox22
        '
        TextBox22.BackColor = System.Drawing.Color.LightYellow
        TextBox22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox22.Location = New System.Drawing.Point(66, 6)
        TextBox22.Name = "TextBox22"
        TextBox22.Size = New System.Drawing.Size(70, 21)
        TextBox22.TabIndex = 1
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Label50.Location = New System.Drawing.Point(3, 10)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(41, 12)
        Label50.TabIndex = 0
        Label50.Text = "红球："
        '
        'Panel19
        '
        Panel19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel19.Controls.Add(CheckBox34)
        Panel19.Controls.Add(RadioButton59)
        Panel19.Controls.Add(RadioButton60)
        Panel19.Controls.Add(TextBox23)
        Panel19.Controls.Add(Label51)
        Panel19.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Panel19.Location = New System.Drawing.Point(566, 412)
        Panel19.Name = "Panel19"
        Panel19.Size = New System.Drawing.Size(263, 35)
        Panel19.TabIndex = 42
        '
        'CheckBox34
        '
        CheckBox34.AutoSize = True
        CheckBox34.Checked = True
        CheckBox34.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox34.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        CheckBox34.Location = New System.Drawing.Point(206, 9)
        CheckBox34.Name = "CheckBox34"
        CheckBox34.Size = New System.Drawing.Size(48, 16)
        CheckBox34.TabIndex = 12
        CheckBox34.Text = "复式"
        CheckBox34.UseVisualStyleBackColor = True
        '
        'RadioButton59
        '
        RadioButton59.AutoSize = True
        RadioButton59.Checked = True
        RadioButton59.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton59.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton59.Location = New System.Drawing.Point(171, 9)
        RadioButton59.Name = "RadioButton59"
        RadioButton59.Size = New System.Drawing.Size(35, 16)
        RadioButton59.TabIndex = 11
        RadioButton59.TabStop = True
        RadioButton59.Text = "是"
        RadioButton59.UseVisualStyleBackColor = True
        '
        'RadioButton60
        '
        RadioButton60.AutoSize = True
        RadioButton60.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton60.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton60.Location = New System.Drawing.Point(136, 9)
        RadioButton60.Name = "RadioButton60"
        RadioButton60.Size = New System.Drawing.Size(35, 16)
        RadioButton60.TabIndex = 10
        RadioButton60.Text = "否"
        RadioButton60.UseVisualStyleBackColor = True
        '
        'TextBox23
        '
        TextBox23.BackColor = System.Drawing.Color.LightYellow
        TextBox23.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox23.Location = New System.Drawing.Point(66, 7)
        TextBox23.Name = "TextBox23"
        TextBox23.Size = New System.Drawing.Size(70, 21)
        TextBox23.TabIndex = 1
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Label51.Location = New System.Drawing.Point(3, 11)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(41, 12)
        Label51.TabIndex = 0
        Label51.Text = "红球："
        '
        'Panel11
        '
        Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel11.Controls.Add(CheckBox11)
        Panel11.Controls.Add(RadioButton43)
        Panel11.Controls.Add(RadioButton44)
        Panel11.Controls.Add(TextBox15)
        Panel11.Controls.Add(Label17)
        Panel11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Panel11.Location = New System.Drawing.Point(16, 482)
        Panel11.Name = "Panel11"
        Panel11.Size = New System.Drawing.Size(550, 35)
        Panel11.TabIndex = 41
        '
        'CheckBox11
        '
        CheckBox11.AutoSize = True
        CheckBox11.Checked = True
        CheckBox11.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        CheckBox11.Location = New System.Drawing.Point(487, 8)
        CheckBox11.Name = "CheckBox11"
        CheckBox11.Size = New System.Drawing.Size(48, 16)
        CheckBox11.TabIndex = 12
        CheckBox11.Text = "复式"
        CheckBox11.UseVisualStyleBackColor = True
        '
        'RadioButton43
        '
        RadioButton43.AutoSize = True
        RadioButton43.Checked = True
        RadioButton43.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton43.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton43.Location = New System.Drawing.Point(452, 8)
        RadioButton43.Name = "RadioButton43"
        RadioButton43.Size = New System.Drawing.Size(35, 16)
        RadioButton43.TabIndex = 11
        RadioButton43.TabStop = True
        RadioButton43.Text = "是"
        RadioButton43.UseVisualStyleBackColor = True
        '
        'RadioButton44
        '
        RadioButton44.AutoSize = True
        RadioButton44.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton44.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton44.Location = New System.Drawing.Point(417, 8)
        RadioButton44.Name = "RadioButton44"
        RadioButton44.Size = New System.Drawing.Size(35, 16)
        RadioButton44.TabIndex = 10
        RadioButton44.Text = "否"
        RadioButton44.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        TextBox15.BackColor = System.Drawing.Color.LightYellow
        TextBox15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox15.Location = New System.Drawing.Point(62, 6)
        TextBox15.Name = "TextBox15"
        TextBox15.Size = New System.Drawing.Size(355, 21)
        TextBox15.TabIndex = 1
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Label17.Location = New System.Drawing.Point(3, 10)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(41, 12)
        Label17.TabIndex = 0
        Label17.Text = "红球："
        '
        'Panel12
        '
        Panel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel12.Controls.Add(CheckBox22)
        Panel12.Controls.Add(RadioButton45)
        Panel12.Controls.Add(RadioButton46)
        Panel12.Controls.Add(TextBox16)
        Panel12.Controls.Add(Label18)
        Panel12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Panel12.Location = New System.Drawing.Point(16, 447)
        Panel12.Name = "Panel12"
        Panel12.Size = New System.Drawing.Size(550, 35)
        Panel12.TabIndex = 40
        '
        'CheckBox22
        '
        CheckBox22.AutoSize = True
        CheckBox22.Checked = True
        CheckBox22.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        CheckBox22.Location = New System.Drawing.Point(487, 8)
        CheckBox22.Name = "CheckBox22"
        CheckBox22.Size = New System.Drawing.Size(48, 16)
        CheckBox22.TabIndex = 12
        CheckBox22.Text = "复式"
        CheckBox22.UseVisualStyleBackColor = True
        '
        'RadioButton45
        '
        RadioButton45.AutoSize = True
        RadioButton45.Checked = True
        RadioButton45.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton45.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton45.Location = New System.Drawing.Point(452, 8)
        RadioButton45.Name = "RadioButton45"
        RadioButton45.Size = New System.Drawing.Size(35, 16)
        RadioButton45.TabIndex = 11
        RadioButton45.TabStop = True
        RadioButton45.Text = "是"
        RadioButton45.UseVisualStyleBackColor = True
        '
        'RadioButton46
        '
        RadioButton46.AutoSize = True
        RadioButton46.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton46.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton46.Location = New System.Drawing.Point(417, 8)
        RadioButton46.Name = "RadioButton46"
        RadioButton46.Size = New System.Drawing.Size(35, 16)
        RadioButton46.TabIndex = 10
        RadioButton46.Text = "否"
        RadioButton46.UseVisualStyleBackColor = True
        '
        'TextBox16
        '
        TextBox16.BackColor = System.Drawing.Color.LightYellow
        TextBox16.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox16.Location = New System.Drawing.Point(62, 6)
        TextBox16.Name = "TextBox16"
        TextBox16.Size = New System.Drawing.Size(355, 21)
        TextBox16.TabIndex = 1
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Label18.Location = New System.Drawing.Point(3, 10)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(41, 12)
        Label18.TabIndex = 0
        Label18.Text = "红球："
        '
        'Panel13
        '
        Panel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel13.Controls.Add(CheckBox28)
        Panel13.Controls.Add(RadioButton47)
        Panel13.Controls.Add(RadioButton48)
        Panel13.Controls.Add(TextBox17)
        Panel13.Controls.Add(Label19)
        Panel13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Panel13.Location = New System.Drawing.Point(16, 412)
        Panel13.Name = "Panel13"
        Panel13.Size = New System.Drawing.Size(550, 35)
        Panel13.TabIndex = 39
        '
        'CheckBox28
        '
        CheckBox28.AutoSize = True
        CheckBox28.Checked = True
        CheckBox28.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox28.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        CheckBox28.Location = New System.Drawing.Point(487, 10)
        CheckBox28.Name = "CheckBox28"
        CheckBox28.Size = New System.Drawing.Size(48, 16)
        CheckBox28.TabIndex = 12
        CheckBox28.Text = "复式"
        CheckBox28.UseVisualStyleBackColor = True
        '
        'RadioButton47
        '
        RadioButton47.AutoSize = True
        RadioButton47.Checked = True
        RadioButton47.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton47.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton47.Location = New System.Drawing.Point(452, 10)
        RadioButton47.Name = "RadioButton47"
        RadioButton47.Size = New System.Drawing.Size(35, 16)
        RadioButton47.TabIndex = 11
        RadioButton47.TabStop = True
        RadioButton47.Text = "是"
        RadioButton47.UseVisualStyleBackColor = True
        '
        'RadioButton48
        '
        RadioButton48.AutoSize = True
        RadioButton48.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        RadioButton48.ForeColor = System.Drawing.SystemColors.ControlText
        RadioButton48.Location = New System.Drawing.Point(417, 10)
        RadioButton48.Name = "RadioButton48"
        RadioButton48.Size = New System.Drawing.Size(35, 16)
        RadioButton48.TabIndex = 10
        RadioButton48.Text = "否"
        RadioButton48.UseVisualStyleBackColor = True
        '
        'TextBox17
        '
        TextBox17.BackColor = System.Drawing.Color.LightYellow
        TextBox17.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        TextBox17.Location = New System.Drawing.Point(62, 8)
        TextBox17.Name = "TextBox17"
        TextBox17.Size = New System.Drawing.Size(355, 21)
        TextBox17.TabIndex = 1
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Label19.Location = New System.Drawing.Point(3, 12)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(41, 12)
        Label19.TabIndex = 0
        Label19.Text = "红球："
        '
        'GroupBox12
        '
        GroupBox12.Controls.Add(CheckBox68)
        GroupBox12.Controls.Add(ComboBox5)
        GroupBox12.Controls.Add(ComboBox6)
        GroupBox12.Controls.Add(Button45)
        GroupBox12.Controls.Add(RadioButton83)
        GroupBox12.Controls.Add(RadioButton84)
        GroupBox12.Controls.Add(Label15)
        GroupBox12.Controls.Add(Label21)
        GroupBox12.Location = New System.Drawing.Point(16, 6)
        GroupBox12.Name = "GroupBox12"
        GroupBox12.Size = New System.Drawing.Size(747, 50)
        GroupBox12.TabIndex = 38
        GroupBox12.TabStop = False
        GroupBox12.Text = "机选"
        '
        'CheckBox68
        '
        CheckBox68.AutoSize = True
        CheckBox68.Location = New System.Drawing.Point(238, 21)
        CheckBox68.Name = "CheckBox68"
        CheckBox68.Size = New System.Drawing.Size(72, 16)
        CheckBox68.TabIndex = 31
        CheckBox68.Text = "不选重号"
        CheckBox68.UseVisualStyleBackColor = True
        '
        'ComboBox5
        '
        ComboBox5.FormattingEnabled = True
        ComboBox5.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        ComboBox5.Location = New System.Drawing.Point(149, 19)
        ComboBox5.Name = "ComboBox5"
        ComboBox5.Size = New System.Drawing.Size(48, 20)
        ComboBox5.TabIndex = 30
        '
        'ComboBox6
        '
        ComboBox6.FormattingEnabled = True
    End Sub

End Class
