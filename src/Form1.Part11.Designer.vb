Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Me.ComboBox6.Items.AddRange(New Object() { _
            "", "", "", "", "", "", "", "", "", "", _
            "", "", "", "", "", "", "", "", "", "", _
            "", "", "", "", "", "", "", "", "", "", _
            "", "", "", "", "", "", "", "", "", "", _
            "", "", "", "", "", "", "", "", "", "", _
            "", "", "", "", "", "", "", "", "", "", _
            "", "", "", "", "", "", "", "", "", "", _
            "", "", "", "", "", "", "", "", "", "", _
            "", "", "", "", "", "", "", "", "", "", _
            "", "", "", "", "", "", "", "", "", "", _
            ""})
        Me.ComboBox6.Location = New System.Drawing.Point(90, 19)
        Me.ComboBox6.Name = ""
        Me.ComboBox6.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox6.TabIndex = 29
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(577, 13)
        Me.Button45.Name = ""
        Me.Button45.Size = New System.Drawing.Size(86, 33)
        Me.Button45.TabIndex = 27
        Me.Button45.Text = ""
        Me.Button45.UseVisualStyleBackColor = True
        '
        'RadioButton83
        '
        Me.RadioButton83.AutoSize = True
        Me.RadioButton83.Location = New System.Drawing.Point(419, 21)
        Me.RadioButton83.Name = ""
        Me.RadioButton83.Size = New System.Drawing.Size(143, 16)
        Me.RadioButton83.TabIndex = 26
        Me.RadioButton83.Text = ""
        Me.RadioButton83.UseVisualStyleBackColor = True
        '
        'RadioButton84
        '
        Me.RadioButton84.AutoSize = True
        Me.RadioButton84.Checked = True
        Me.RadioButton84.Location = New System.Drawing.Point(312, 21)
        Me.RadioButton84.Name = ""
        Me.RadioButton84.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton84.TabIndex = 25
        Me.RadioButton84.TabStop = True
        Me.RadioButton84.Text = ""
        Me.RadioButton84.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.Location = New System.Drawing.Point(138, 23)
        Me.Label15.Name = ""
        Me.Label15.Size = New System.Drawing.Size(11, 12)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = ""
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.Location = New System.Drawing.Point(13, 23)
        Me.Label21.Name = ""
        Me.Label21.Size = New System.Drawing.Size(77, 12)
        Me.Label21.TabIndex = 21
        Me.Label21.Text = ""
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.CheckBox1)
        Me.Panel4.Controls.Add(Me.RadioButton9)
        Me.Panel4.Controls.Add(Me.RadioButton10)
        Me.Panel4.Controls.Add(Me.TextBox24)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel4.Location = New System.Drawing.Point(16, 377)
        Me.Panel4.Name = ""
        Me.Panel4.Size = New System.Drawing.Size(550, 35)
        Me.Panel4.TabIndex = 34
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(487, 8)
        Me.CheckBox1.Name = ""
        Me.CheckBox1.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox1.TabIndex = 12
        Me.CheckBox1.Text = ""
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Checked = True
        Me.RadioButton9.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton9.Location = New System.Drawing.Point(452, 8)
        Me.RadioButton9.Name = ""
        Me.RadioButton9.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton9.TabIndex = 11
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = ""
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton10.Location = New System.Drawing.Point(417, 8)
        Me.RadioButton10.Name = ""
        Me.RadioButton10.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton10.TabIndex = 10
        Me.RadioButton10.Text = ""
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox24.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(62, 6)
        Me.TextBox24.Name = ""
        Me.TextBox24.Size = New System.Drawing.Size(355, 21)
        Me.TextBox24.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(3, 10)
        Me.Label6.Name = ""
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = ""
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.CheckBox9)
        Me.Panel9.Controls.Add(Me.RadioButton61)
        Me.Panel9.Controls.Add(Me.RadioButton62)
        Me.Panel9.Controls.Add(Me.TextBox37)
        Me.Panel9.Controls.Add(Me.Label11)
        Me.Panel9.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel9.Location = New System.Drawing.Point(16, 342)
        Me.Panel9.Name = ""
        Me.Panel9.Size = New System.Drawing.Size(550, 35)
        Me.Panel9.TabIndex = 33
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox9.Location = New System.Drawing.Point(487, 8)
        Me.CheckBox9.Name = ""
        Me.CheckBox9.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox9.TabIndex = 12
        Me.CheckBox9.Text = ""
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'RadioButton61
        '
        Me.RadioButton61.AutoSize = True
        Me.RadioButton61.Checked = True
        Me.RadioButton61.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton61.Location = New System.Drawing.Point(452, 8)
        Me.RadioButton61.Name = ""
        Me.RadioButton61.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton61.TabIndex = 11
        Me.RadioButton61.TabStop = True
        Me.RadioButton61.Text = ""
        Me.RadioButton61.UseVisualStyleBackColor = True
        '
        'RadioButton62
        '
        Me.RadioButton62.AutoSize = True
        Me.RadioButton62.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton62.Location = New System.Drawing.Point(417, 8)
        Me.RadioButton62.Name = ""
        Me.RadioButton62.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton62.TabIndex = 10
        Me.RadioButton62.Text = ""
        Me.RadioButton62.UseVisualStyleBackColor = True
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox37.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(62, 6)
        Me.TextBox37.Name = ""
        Me.TextBox37.Size = New System.Drawing.Size(355, 21)
        Me.TextBox37.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(3, 10)
        Me.Label11.Name = ""
        Me.Label11.Size = New System.Drawing.Size(41, 12)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = ""
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.CheckBox10)
        Me.Panel10.Controls.Add(Me.RadioButton69)
        Me.Panel10.Controls.Add(Me.RadioButton70)
        Me.Panel10.Controls.Add(Me.TextBox53)
        Me.Panel10.Controls.Add(Me.Label14)
        Me.Panel10.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel10.Location = New System.Drawing.Point(16, 307)
        Me.Panel10.Name = ""
        Me.Panel10.Size = New System.Drawing.Size(550, 35)
        Me.Panel10.TabIndex = 32
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Checked = True
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox10.Location = New System.Drawing.Point(487, 9)
        Me.CheckBox10.Name = ""
        Me.CheckBox10.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox10.TabIndex = 12
        Me.CheckBox10.Text = ""
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'RadioButton69
        '
        Me.RadioButton69.AutoSize = True
        Me.RadioButton69.Checked = True
        Me.RadioButton69.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton69.Location = New System.Drawing.Point(452, 9)
        Me.RadioButton69.Name = ""
        Me.RadioButton69.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton69.TabIndex = 11
        Me.RadioButton69.TabStop = True
        Me.RadioButton69.Text = ""
        Me.RadioButton69.UseVisualStyleBackColor = True
        '
        'RadioButton70
        '
        Me.RadioButton70.AutoSize = True
        Me.RadioButton70.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton70.Location = New System.Drawing.Point(417, 9)
        Me.RadioButton70.Name = ""
        Me.RadioButton70.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton70.TabIndex = 10
        Me.RadioButton70.Text = ""
        Me.RadioButton70.UseVisualStyleBackColor = True
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox53.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(62, 7)
        Me.TextBox53.Name = ""
        Me.TextBox53.Size = New System.Drawing.Size(355, 21)
        Me.TextBox53.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(3, 11)
        Me.Label14.Name = ""
        Me.Label14.Size = New System.Drawing.Size(41, 12)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = ""
        '
        'Panel和值
        '
        Me.Panel和值.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel和值.Controls.Add(Me.CheckBox13)
        Me.Panel和值.Controls.Add(Me.RadioButton13)
        Me.Panel和值.Controls.Add(Me.RadioButton14)
        Me.Panel和值.Controls.Add(Me.TextBox3)
        Me.Panel和值.Controls.Add(Me.Label16)
        Me.Panel和值.Location = New System.Drawing.Point(16, 62)
        Me.Panel和值.Name = ""
        Me.Panel和值.Size = New System.Drawing.Size(550, 30)
        Me.Panel和值.TabIndex = 31
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Checked = True
        Me.CheckBox13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox13.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox13.Location = New System.Drawing.Point(487, 7)
        Me.CheckBox13.Name = ""
        Me.CheckBox13.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox13.TabIndex = 12
        Me.CheckBox13.Text = ""
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Checked = True
        Me.RadioButton13.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton13.Location = New System.Drawing.Point(452, 7)
        Me.RadioButton13.Name = ""
        Me.RadioButton13.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton13.TabIndex = 11
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = ""
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton14.Location = New System.Drawing.Point(417, 7)
        Me.RadioButton14.Name = ""
        Me.RadioButton14.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton14.TabIndex = 10
        Me.RadioButton14.Text = ""
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox3.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(62, 5)
        Me.TextBox3.Name = ""
        Me.TextBox3.Size = New System.Drawing.Size(355, 21)
        Me.TextBox3.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(15, 9)
        Me.Label16.Name = ""
        Me.Label16.Size = New System.Drawing.Size(29, 12)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = ""
        '
        'Panel合数和
        '
        Me.Panel合数和.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel合数和.Controls.Add(Me.CheckBox31)
        Me.Panel合数和.Controls.Add(Me.RadioButton49)
        Me.Panel合数和.Controls.Add(Me.RadioButton50)
        Me.Panel合数和.Controls.Add(Me.TextBox18)
        Me.Panel合数和.Controls.Add(Me.Label52)
        Me.Panel合数和.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel合数和.Location = New System.Drawing.Point(16, 272)
        Me.Panel合数和.Name = ""
        Me.Panel合数和.Size = New System.Drawing.Size(550, 35)
        Me.Panel合数和.TabIndex = 27
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Checked = True
        Me.CheckBox31.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox31.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox31.Location = New System.Drawing.Point(487, 8)
        Me.CheckBox31.Name = ""
        Me.CheckBox31.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox31.TabIndex = 12
        Me.CheckBox31.Text = ""
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'RadioButton49
        '
        Me.RadioButton49.AutoSize = True
        Me.RadioButton49.Checked = True
        Me.RadioButton49.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton49.Location = New System.Drawing.Point(452, 8)
        Me.RadioButton49.Name = ""
        Me.RadioButton49.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton49.TabIndex = 11
        Me.RadioButton49.TabStop = True
        Me.RadioButton49.Text = ""
        Me.RadioButton49.UseVisualStyleBackColor = True
        '
        'RadioButton50
        '
        Me.RadioButton50.AutoSize = True
        Me.RadioButton50.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton50.Location = New System.Drawing.Point(417, 8)
        Me.RadioButton50.Name = ""
        Me.RadioButton50.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton50.TabIndex = 10
        Me.RadioButton50.Text = ""
        Me.RadioButton50.UseVisualStyleBackColor = True
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox18.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(62, 6)
        Me.TextBox18.Name = ""
        Me.TextBox18.Size = New System.Drawing.Size(355, 21)
        Me.TextBox18.TabIndex = 1
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(3, 10)
        Me.Label52.Name = ""
        Me.Label52.Size = New System.Drawing.Size(41, 12)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = ""
        '
        'Panel质数和
        '
        Me.Panel质数和.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel质数和.Controls.Add(Me.CheckBox32)
        Me.Panel质数和.Controls.Add(Me.RadioButton51)
        Me.Panel质数和.Controls.Add(Me.RadioButton52)
        Me.Panel质数和.Controls.Add(Me.TextBox19)
        Me.Panel质数和.Controls.Add(Me.Label53)
        Me.Panel质数和.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel质数和.Location = New System.Drawing.Point(16, 237)
        Me.Panel质数和.Name = ""
        Me.Panel质数和.Size = New System.Drawing.Size(550, 35)
        Me.Panel质数和.TabIndex = 26
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Checked = True
        Me.CheckBox32.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox32.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox32.Location = New System.Drawing.Point(487, 8)
        Me.CheckBox32.Name = ""
        Me.CheckBox32.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox32.TabIndex = 12
        Me.CheckBox32.Text = ""
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'RadioButton51
        '
        Me.RadioButton51.AutoSize = True
        Me.RadioButton51.Checked = True
        Me.RadioButton51.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton51.Location = New System.Drawing.Point(452, 8)
        Me.RadioButton51.Name = ""
        Me.RadioButton51.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton51.TabIndex = 11
        Me.RadioButton51.TabStop = True
        Me.RadioButton51.Text = ""
        Me.RadioButton51.UseVisualStyleBackColor = True
        '
        'RadioButton52
        '
        Me.RadioButton52.AutoSize = True
        Me.RadioButton52.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton52.Location = New System.Drawing.Point(417, 8)
        Me.RadioButton52.Name = ""
        Me.RadioButton52.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton52.TabIndex = 10
        Me.RadioButton52.Text = ""
        Me.RadioButton52.UseVisualStyleBackColor = True
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox19.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(62, 6)
        Me.TextBox19.Name = ""
        Me.TextBox19.Size = New System.Drawing.Size(355, 21)
        Me.TextBox19.TabIndex = 1
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(3, 10)
        Me.Label53.Name = ""
        Me.Label53.Size = New System.Drawing.Size(41, 12)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = ""
        '
        'Panel偶数和
        '
        Me.Panel偶数和.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel偶数和.Controls.Add(Me.CheckBox33)
        Me.Panel偶数和.Controls.Add(Me.RadioButton53)
        Me.Panel偶数和.Controls.Add(Me.RadioButton54)
        Me.Panel偶数和.Controls.Add(Me.TextBox20)
        Me.Panel偶数和.Controls.Add(Me.Label54)
        Me.Panel偶数和.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel偶数和.Location = New System.Drawing.Point(16, 132)
        Me.Panel偶数和.Name = ""
        Me.Panel偶数和.Size = New System.Drawing.Size(550, 35)
        Me.Panel偶数和.TabIndex = 25
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Checked = True
        Me.CheckBox33.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox33.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox33.Location = New System.Drawing.Point(487, 8)
        Me.CheckBox33.Name = ""
        Me.CheckBox33.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox33.TabIndex = 12
        Me.CheckBox33.Text = ""
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'RadioButton53
        '
        Me.RadioButton53.AutoSize = True
        Me.RadioButton53.Checked = True
        Me.RadioButton53.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton53.Location = New System.Drawing.Point(452, 8)
        Me.RadioButton53.Name = ""
        Me.RadioButton53.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton53.TabIndex = 11
        Me.RadioButton53.TabStop = True
        Me.RadioButton53.Text = ""
        Me.RadioButton53.UseVisualStyleBackColor = True
        '
        'RadioButton54
        '
        Me.RadioButton54.AutoSize = True
        Me.RadioButton54.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton54.Location = New System.Drawing.Point(417, 8)
        Me.RadioButton54.Name = ""
        Me.RadioButton54.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton54.TabIndex = 10
        Me.RadioButton54.Text = ""
        Me.RadioButton54.UseVisualStyleBackColor = True
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox20.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(62, 6)
        Me.TextBox20.Name = ""
        Me.TextBox20.Size = New System.Drawing.Size(355, 21)
        Me.TextBox20.TabIndex = 1
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(3, 10)
        Me.Label54.Name = ""
        Me.Label54.Size = New System.Drawing.Size(41, 12)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = ""
        '
        'Panel奇数和
        '
        Me.Panel奇数和.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel奇数和.Controls.Add(Me.CheckBox25)
        Me.Panel奇数和.Controls.Add(Me.RadioButton37)
        Me.Panel奇数和.Controls.Add(Me.RadioButton38)
        Me.Panel奇数和.Controls.Add(Me.TextBox12)
        Me.Panel奇数和.Controls.Add(Me.Label46)
        Me.Panel奇数和.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel奇数和.Location = New System.Drawing.Point(16, 97)
        Me.Panel奇数和.Name = ""
        Me.Panel奇数和.Size = New System.Drawing.Size(550, 35)
        Me.Panel奇数和.TabIndex = 21
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Checked = True
        Me.CheckBox25.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox25.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox25.Location = New System.Drawing.Point(487, 10)
        Me.CheckBox25.Name = ""
        Me.CheckBox25.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox25.TabIndex = 12
        Me.CheckBox25.Text = ""
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'RadioButton37
        '
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.Checked = True
        Me.RadioButton37.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton37.Location = New System.Drawing.Point(452, 10)
        Me.RadioButton37.Name = ""
        Me.RadioButton37.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton37.TabIndex = 11
        Me.RadioButton37.TabStop = True
        Me.RadioButton37.Text = ""
        Me.RadioButton37.UseVisualStyleBackColor = True
        '
        'RadioButton38
        '
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton38.Location = New System.Drawing.Point(417, 10)
        Me.RadioButton38.Name = ""
        Me.RadioButton38.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton38.TabIndex = 10
        Me.RadioButton38.Text = ""
        Me.RadioButton38.UseVisualStyleBackColor = True
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.LightYellow
    End Sub
End Class
