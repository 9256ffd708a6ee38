Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox129 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton127 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton128 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox121 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton111 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton112 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox64 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton81 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton82 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox65 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton93 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton94 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox120 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton109 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton110 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox55 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton77 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton78 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton75 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton76 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton67 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton68 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton103 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton104 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.TextBox63.Size = New System.Drawing.Size(77, 21)
        Me.TextBox63.TabIndex = 1
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label117.Location = New System.Drawing.Point(9, 10)
        Me.Label117.Name = ""
        Me.Label117.Size = New System.Drawing.Size(101, 12)
        Me.Label117.TabIndex = 0
        Me.Label117.Text = ""
        '
        'Panel37
        '
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel37.Controls.Add(Me.CheckBox129)
        Me.Panel37.Controls.Add(Me.RadioButton127)
        Me.Panel37.Controls.Add(Me.RadioButton128)
        Me.Panel37.Controls.Add(Me.TextBox64)
        Me.Panel37.Controls.Add(Me.Label118)
        Me.Panel37.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel37.Location = New System.Drawing.Point(16, 452)
        Me.Panel37.Name = ""
        Me.Panel37.Size = New System.Drawing.Size(363, 30)
        Me.Panel37.TabIndex = 36
        '
        'CheckBox129
        '
        Me.CheckBox129.AutoSize = True
        Me.CheckBox129.Checked = True
        Me.CheckBox129.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox129.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox129.Location = New System.Drawing.Point(292, 7)
        Me.CheckBox129.Name = ""
        Me.CheckBox129.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox129.TabIndex = 12
        Me.CheckBox129.Text = ""
        Me.CheckBox129.UseVisualStyleBackColor = True
        '
        'RadioButton127
        '
        Me.RadioButton127.AutoSize = True
        Me.RadioButton127.Checked = True
        Me.RadioButton127.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton127.Location = New System.Drawing.Point(234, 7)
        Me.RadioButton127.Name = ""
        Me.RadioButton127.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton127.TabIndex = 11
        Me.RadioButton127.TabStop = True
        Me.RadioButton127.Text = ""
        Me.RadioButton127.UseVisualStyleBackColor = True
        '
        'RadioButton128
        '
        Me.RadioButton128.AutoSize = True
        Me.RadioButton128.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton128.Location = New System.Drawing.Point(191, 7)
        Me.RadioButton128.Name = ""
        Me.RadioButton128.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton128.TabIndex = 10
        Me.RadioButton128.Text = ""
        Me.RadioButton128.UseVisualStyleBackColor = True
        '
        'TextBox64
        '
        Me.TextBox64.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox64.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox64.Location = New System.Drawing.Point(102, 5)
        Me.TextBox64.Name = ""
        Me.TextBox64.Size = New System.Drawing.Size(77, 21)
        Me.TextBox64.TabIndex = 1
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label118.Location = New System.Drawing.Point(9, 10)
        Me.Label118.Name = ""
        Me.Label118.Size = New System.Drawing.Size(89, 12)
        Me.Label118.TabIndex = 0
        Me.Label118.Text = ""
        '
        'Panel29
        '
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel29.Controls.Add(Me.CheckBox121)
        Me.Panel29.Controls.Add(Me.RadioButton111)
        Me.Panel29.Controls.Add(Me.RadioButton112)
        Me.Panel29.Controls.Add(Me.TextBox112)
        Me.Panel29.Controls.Add(Me.Label227)
        Me.Panel29.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel29.Location = New System.Drawing.Point(385, 422)
        Me.Panel29.Name = ""
        Me.Panel29.Size = New System.Drawing.Size(363, 30)
        Me.Panel29.TabIndex = 35
        '
        'CheckBox121
        '
        Me.CheckBox121.AutoSize = True
        Me.CheckBox121.Checked = True
        Me.CheckBox121.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox121.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox121.Location = New System.Drawing.Point(272, 7)
        Me.CheckBox121.Name = ""
        Me.CheckBox121.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox121.TabIndex = 12
        Me.CheckBox121.Text = ""
        Me.CheckBox121.UseVisualStyleBackColor = True
        '
        'RadioButton111
        '
        Me.RadioButton111.AutoSize = True
        Me.RadioButton111.Checked = True
        Me.RadioButton111.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton111.Location = New System.Drawing.Point(237, 7)
        Me.RadioButton111.Name = ""
        Me.RadioButton111.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton111.TabIndex = 11
        Me.RadioButton111.TabStop = True
        Me.RadioButton111.Text = ""
        Me.RadioButton111.UseVisualStyleBackColor = True
        '
        'RadioButton112
        '
        Me.RadioButton112.AutoSize = True
        Me.RadioButton112.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton112.Location = New System.Drawing.Point(202, 7)
        Me.RadioButton112.Name = ""
        Me.RadioButton112.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton112.TabIndex = 10
        Me.RadioButton112.Text = ""
        Me.RadioButton112.UseVisualStyleBackColor = True
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox112.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox112.Location = New System.Drawing.Point(114, 5)
        Me.TextBox112.Name = ""
        Me.TextBox112.Size = New System.Drawing.Size(77, 21)
        Me.TextBox112.TabIndex = 1
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label227.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label227.Location = New System.Drawing.Point(9, 10)
        Me.Label227.Name = ""
        Me.Label227.Size = New System.Drawing.Size(89, 12)
        Me.Label227.TabIndex = 0
        Me.Label227.Text = ""
        '
        'Panel26
        '
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel26.Controls.Add(Me.CheckBox64)
        Me.Panel26.Controls.Add(Me.RadioButton81)
        Me.Panel26.Controls.Add(Me.RadioButton82)
        Me.Panel26.Controls.Add(Me.TextBox109)
        Me.Panel26.Controls.Add(Me.Label224)
        Me.Panel26.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel26.Location = New System.Drawing.Point(385, 302)
        Me.Panel26.Name = ""
        Me.Panel26.Size = New System.Drawing.Size(363, 30)
        Me.Panel26.TabIndex = 32
        '
        'CheckBox64
        '
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Checked = True
        Me.CheckBox64.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox64.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox64.Location = New System.Drawing.Point(272, 7)
        Me.CheckBox64.Name = ""
        Me.CheckBox64.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox64.TabIndex = 12
        Me.CheckBox64.Text = ""
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'RadioButton81
        '
        Me.RadioButton81.AutoSize = True
        Me.RadioButton81.Checked = True
        Me.RadioButton81.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton81.Location = New System.Drawing.Point(237, 7)
        Me.RadioButton81.Name = ""
        Me.RadioButton81.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton81.TabIndex = 11
        Me.RadioButton81.TabStop = True
        Me.RadioButton81.Text = ""
        Me.RadioButton81.UseVisualStyleBackColor = True
        '
        'RadioButton82
        '
        Me.RadioButton82.AutoSize = True
        Me.RadioButton82.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton82.Location = New System.Drawing.Point(202, 7)
        Me.RadioButton82.Name = ""
        Me.RadioButton82.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton82.TabIndex = 10
        Me.RadioButton82.Text = ""
        Me.RadioButton82.UseVisualStyleBackColor = True
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox109.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox109.Location = New System.Drawing.Point(114, 5)
        Me.TextBox109.Name = ""
        Me.TextBox109.Size = New System.Drawing.Size(77, 21)
        Me.TextBox109.TabIndex = 1
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label224.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label224.Location = New System.Drawing.Point(9, 9)
        Me.Label224.Name = ""
        Me.Label224.Size = New System.Drawing.Size(41, 12)
        Me.Label224.TabIndex = 0
        Me.Label224.Text = ""
        '
        'Panel27
        '
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel27.Controls.Add(Me.CheckBox65)
        Me.Panel27.Controls.Add(Me.RadioButton93)
        Me.Panel27.Controls.Add(Me.RadioButton94)
        Me.Panel27.Controls.Add(Me.TextBox110)
        Me.Panel27.Controls.Add(Me.Label225)
        Me.Panel27.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel27.Location = New System.Drawing.Point(385, 272)
        Me.Panel27.Name = ""
        Me.Panel27.Size = New System.Drawing.Size(363, 30)
        Me.Panel27.TabIndex = 33
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Checked = True
        Me.CheckBox65.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox65.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox65.Location = New System.Drawing.Point(272, 6)
        Me.CheckBox65.Name = ""
        Me.CheckBox65.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox65.TabIndex = 12
        Me.CheckBox65.Text = ""
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'RadioButton93
        '
        Me.RadioButton93.AutoSize = True
        Me.RadioButton93.Checked = True
        Me.RadioButton93.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton93.Location = New System.Drawing.Point(237, 6)
        Me.RadioButton93.Name = ""
        Me.RadioButton93.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton93.TabIndex = 11
        Me.RadioButton93.TabStop = True
        Me.RadioButton93.Text = ""
        Me.RadioButton93.UseVisualStyleBackColor = True
        '
        'RadioButton94
        '
        Me.RadioButton94.AutoSize = True
        Me.RadioButton94.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton94.Location = New System.Drawing.Point(202, 6)
        Me.RadioButton94.Name = ""
        Me.RadioButton94.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton94.TabIndex = 10
        Me.RadioButton94.Text = ""
        Me.RadioButton94.UseVisualStyleBackColor = True
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox110.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox110.Location = New System.Drawing.Point(114, 4)
        Me.TextBox110.Name = ""
        Me.TextBox110.Size = New System.Drawing.Size(77, 21)
        Me.TextBox110.TabIndex = 1
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label225.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label225.Location = New System.Drawing.Point(9, 10)
        Me.Label225.Name = ""
        Me.Label225.Size = New System.Drawing.Size(41, 12)
        Me.Label225.TabIndex = 0
        Me.Label225.Text = ""
        '
        'Panel28
        '
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel28.Controls.Add(Me.CheckBox120)
        Me.Panel28.Controls.Add(Me.RadioButton109)
        Me.Panel28.Controls.Add(Me.RadioButton110)
        Me.Panel28.Controls.Add(Me.TextBox111)
        Me.Panel28.Controls.Add(Me.Label226)
        Me.Panel28.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel28.Location = New System.Drawing.Point(385, 242)
        Me.Panel28.Name = ""
        Me.Panel28.Size = New System.Drawing.Size(363, 30)
        Me.Panel28.TabIndex = 34
        '
        'CheckBox120
        '
        Me.CheckBox120.AutoSize = True
        Me.CheckBox120.Checked = True
        Me.CheckBox120.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox120.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox120.Location = New System.Drawing.Point(272, 8)
        Me.CheckBox120.Name = ""
        Me.CheckBox120.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox120.TabIndex = 12
        Me.CheckBox120.Text = ""
        Me.CheckBox120.UseVisualStyleBackColor = True
        '
        'RadioButton109
        '
        Me.RadioButton109.AutoSize = True
        Me.RadioButton109.Checked = True
        Me.RadioButton109.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton109.Location = New System.Drawing.Point(237, 8)
        Me.RadioButton109.Name = ""
        Me.RadioButton109.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton109.TabIndex = 11
        Me.RadioButton109.TabStop = True
        Me.RadioButton109.Text = ""
        Me.RadioButton109.UseVisualStyleBackColor = True
        '
        'RadioButton110
        '
        Me.RadioButton110.AutoSize = True
        Me.RadioButton110.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton110.Location = New System.Drawing.Point(202, 8)
        Me.RadioButton110.Name = ""
        Me.RadioButton110.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton110.TabIndex = 10
        Me.RadioButton110.Text = ""
        Me.RadioButton110.UseVisualStyleBackColor = True
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox111.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox111.Location = New System.Drawing.Point(114, 5)
        Me.TextBox111.Name = ""
        Me.TextBox111.Size = New System.Drawing.Size(77, 21)
        Me.TextBox111.TabIndex = 1
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label226.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label226.Location = New System.Drawing.Point(9, 10)
        Me.Label226.Name = ""
        Me.Label226.Size = New System.Drawing.Size(41, 12)
        Me.Label226.TabIndex = 0
        Me.Label226.Text = ""
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.CheckBox7)
        Me.Panel7.Controls.Add(Me.RadioButton31)
        Me.Panel7.Controls.Add(Me.RadioButton32)
        Me.Panel7.Controls.Add(Me.TextBox9)
        Me.Panel7.Controls.Add(Me.Label9)
        Me.Panel7.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel7.Location = New System.Drawing.Point(385, 362)
        Me.Panel7.Name = ""
        Me.Panel7.Size = New System.Drawing.Size(363, 30)
        Me.Panel7.TabIndex = 27
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox7.Location = New System.Drawing.Point(272, 6)
        Me.CheckBox7.Name = ""
        Me.CheckBox7.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox7.TabIndex = 12
        Me.CheckBox7.Text = ""
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Checked = True
        Me.RadioButton31.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton31.Location = New System.Drawing.Point(237, 6)
        Me.RadioButton31.Name = ""
        Me.RadioButton31.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton31.TabIndex = 11
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.Text = ""
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton32.Location = New System.Drawing.Point(202, 6)
        Me.RadioButton32.Name = ""
        Me.RadioButton32.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton32.TabIndex = 10
        Me.RadioButton32.Text = ""
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox9.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(114, 3)
        Me.TextBox9.Name = ""
        Me.TextBox9.Size = New System.Drawing.Size(77, 21)
        Me.TextBox9.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(9, 8)
        Me.Label9.Name = ""
        Me.Label9.Size = New System.Drawing.Size(29, 12)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = ""
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel25.Controls.Add(Me.CheckBox55)
        Me.Panel25.Controls.Add(Me.RadioButton77)
        Me.Panel25.Controls.Add(Me.RadioButton78)
        Me.Panel25.Controls.Add(Me.TextBox108)
        Me.Panel25.Controls.Add(Me.Label223)
        Me.Panel25.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel25.Location = New System.Drawing.Point(16, 422)
        Me.Panel25.Name = ""
        Me.Panel25.Size = New System.Drawing.Size(363, 30)
        Me.Panel25.TabIndex = 31
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Checked = True
        Me.CheckBox55.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox55.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox55.Location = New System.Drawing.Point(292, 7)
        Me.CheckBox55.Name = ""
        Me.CheckBox55.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox55.TabIndex = 12
        Me.CheckBox55.Text = ""
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'RadioButton77
        '
        Me.RadioButton77.AutoSize = True
        Me.RadioButton77.Checked = True
        Me.RadioButton77.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton77.Location = New System.Drawing.Point(234, 7)
        Me.RadioButton77.Name = ""
        Me.RadioButton77.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton77.TabIndex = 11
        Me.RadioButton77.TabStop = True
        Me.RadioButton77.Text = ""
        Me.RadioButton77.UseVisualStyleBackColor = True
        '
        'RadioButton78
        '
        Me.RadioButton78.AutoSize = True
        Me.RadioButton78.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton78.Location = New System.Drawing.Point(191, 7)
        Me.RadioButton78.Name = ""
        Me.RadioButton78.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton78.TabIndex = 10
        Me.RadioButton78.Text = ""
        Me.RadioButton78.UseVisualStyleBackColor = True
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox108.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox108.Location = New System.Drawing.Point(102, 5)
        Me.TextBox108.Name = ""
        Me.TextBox108.Size = New System.Drawing.Size(77, 21)
        Me.TextBox108.TabIndex = 1
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label223.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label223.Location = New System.Drawing.Point(9, 10)
        Me.Label223.Name = ""
        Me.Label223.Size = New System.Drawing.Size(77, 12)
        Me.Label223.TabIndex = 0
        Me.Label223.Text = ""
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel24.Controls.Add(Me.CheckBox53)
        Me.Panel24.Controls.Add(Me.RadioButton75)
        Me.Panel24.Controls.Add(Me.RadioButton76)
        Me.Panel24.Controls.Add(Me.TextBox107)
        Me.Panel24.Controls.Add(Me.Label222)
        Me.Panel24.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel24.Location = New System.Drawing.Point(16, 392)
        Me.Panel24.Name = ""
        Me.Panel24.Size = New System.Drawing.Size(363, 30)
        Me.Panel24.TabIndex = 30
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Checked = True
        Me.CheckBox53.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox53.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox53.Location = New System.Drawing.Point(292, 7)
        Me.CheckBox53.Name = ""
        Me.CheckBox53.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox53.TabIndex = 12
        Me.CheckBox53.Text = ""
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'RadioButton75
        '
        Me.RadioButton75.AutoSize = True
        Me.RadioButton75.Checked = True
        Me.RadioButton75.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton75.Location = New System.Drawing.Point(234, 7)
        Me.RadioButton75.Name = ""
        Me.RadioButton75.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton75.TabIndex = 11
        Me.RadioButton75.TabStop = True
        Me.RadioButton75.Text = ""
        Me.RadioButton75.UseVisualStyleBackColor = True
        '
        'RadioButton76
        '
        Me.RadioButton76.AutoSize = True
        Me.RadioButton76.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton76.Location = New System.Drawing.Point(191, 7)
        Me.RadioButton76.Name = ""
        Me.RadioButton76.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton76.TabIndex = 10
        Me.RadioButton76.Text = ""
        Me.RadioButton76.UseVisualStyleBackColor = True
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox107.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox107.Location = New System.Drawing.Point(102, 5)
        Me.TextBox107.Name = ""
        Me.TextBox107.Size = New System.Drawing.Size(77, 21)
        Me.TextBox107.TabIndex = 1
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label222.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label222.Location = New System.Drawing.Point(9, 10)
        Me.Label222.Name = ""
        Me.Label222.Size = New System.Drawing.Size(41, 12)
        Me.Label222.TabIndex = 0
        Me.Label222.Text = ""
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.CheckBox8)
        Me.Panel8.Controls.Add(Me.RadioButton67)
        Me.Panel8.Controls.Add(Me.RadioButton68)
        Me.Panel8.Controls.Add(Me.TextBox32)
        Me.Panel8.Controls.Add(Me.Label10)
        Me.Panel8.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel8.Location = New System.Drawing.Point(385, 332)
        Me.Panel8.Name = ""
        Me.Panel8.Size = New System.Drawing.Size(363, 30)
        Me.Panel8.TabIndex = 28
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox8.Location = New System.Drawing.Point(272, 8)
        Me.CheckBox8.Name = ""
        Me.CheckBox8.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox8.TabIndex = 12
        Me.CheckBox8.Text = ""
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'RadioButton67
        '
        Me.RadioButton67.AutoSize = True
        Me.RadioButton67.Checked = True
        Me.RadioButton67.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton67.Location = New System.Drawing.Point(237, 8)
        Me.RadioButton67.Name = ""
        Me.RadioButton67.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton67.TabIndex = 11
        Me.RadioButton67.TabStop = True
        Me.RadioButton67.Text = ""
        Me.RadioButton67.UseVisualStyleBackColor = True
        '
        'RadioButton68
        '
        Me.RadioButton68.AutoSize = True
        Me.RadioButton68.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton68.Location = New System.Drawing.Point(202, 8)
        Me.RadioButton68.Name = ""
        Me.RadioButton68.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton68.TabIndex = 10
        Me.RadioButton68.Text = ""
        Me.RadioButton68.UseVisualStyleBackColor = True
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox32.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(114, 6)
        Me.TextBox32.Name = ""
        Me.TextBox32.Size = New System.Drawing.Size(77, 21)
        Me.TextBox32.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(9, 10)
        Me.Label10.Name = ""
        Me.Label10.Size = New System.Drawing.Size(29, 12)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = ""
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel16.Controls.Add(Me.CheckBox54)
        Me.Panel16.Controls.Add(Me.RadioButton103)
        Me.Panel16.Controls.Add(Me.RadioButton104)
        Me.Panel16.Controls.Add(Me.TextBox48)
        Me.Panel16.Controls.Add(Me.Label72)
        Me.Panel16.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel16.Location = New System.Drawing.Point(385, 392)
        Me.Panel16.Name = ""
        Me.Panel16.Size = New System.Drawing.Size(363, 30)
        Me.Panel16.TabIndex = 29
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Checked = True
        Me.CheckBox54.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox54.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox54.Location = New System.Drawing.Point(272, 8)
        Me.CheckBox54.Name = ""
        Me.CheckBox54.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox54.TabIndex = 12
        Me.CheckBox54.Text = ""
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'RadioButton103
        '
        Me.RadioButton103.AutoSize = True
        Me.RadioButton103.Checked = True
        Me.RadioButton103.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton103.Location = New System.Drawing.Point(237, 8)
        Me.RadioButton103.Name = ""
        Me.RadioButton103.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton103.TabIndex = 11
        Me.RadioButton103.TabStop = True
        Me.RadioButton103.Text = ""
        Me.RadioButton103.UseVisualStyleBackColor = True
        '
        'RadioButton104
        '
        Me.RadioButton104.AutoSize = True
        Me.RadioButton104.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton104.Location = New System.Drawing.Point(202, 8)
        Me.RadioButton104.Name = ""
        Me.RadioButton104.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton104.TabIndex = 10
        Me.RadioButton104.Text = ""
        Me.RadioButton104.UseVisualStyleBackColor = True
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.LightYellow
    End Sub
End Class
