Partial Class Form1

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.Button428)
        Me.GroupBox42.Controls.Add(Me.Button188)
        Me.GroupBox42.Controls.Add(Me.Button166)
        Me.GroupBox42.Controls.Add(Me.CheckBox90)
        Me.GroupBox42.Controls.Add(Me.CheckBox91)
        Me.GroupBox42.Controls.Add(Me.CheckBox92)
        Me.GroupBox42.Controls.Add(Me.Label158)
        Me.GroupBox42.Controls.Add(Me.NumericUpDown40)
        Me.GroupBox42.Controls.Add(Me.NumericUpDown41)
        Me.GroupBox42.Controls.Add(Me.Label159)
        Me.GroupBox42.Controls.Add(Me.ComboBox36)
        Me.GroupBox42.Controls.Add(Me.Label160)
        Me.GroupBox42.Controls.Add(Me.Label161)
        Me.GroupBox42.Controls.Add(Me.NumericUpDown42)
        Me.GroupBox42.Controls.Add(Me.NumericUpDown43)
        Me.GroupBox42.Controls.Add(Me.TextBox91)
        Me.GroupBox42.Controls.Add(Me.Label162)
        Me.GroupBox42.Controls.Add(Me.Label163)
        Me.GroupBox42.Controls.Add(Me.Button132)
        Me.GroupBox42.Controls.Add(Me.dgv多组两码差进位)
        Me.GroupBox42.Controls.Add(Me.Button133)
        Me.GroupBox42.Controls.Add(Me.Button134)
        Me.GroupBox42.Controls.Add(Me.Button135)
        Me.GroupBox42.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox42.Location = New System.Drawing.Point(396, 68)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(367, 228)
        Me.GroupBox42.TabIndex = 49
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "多组两码差进位"
        '
        'Button428
        '
        Me.Button428.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button428.Location = New System.Drawing.Point(300, 143)
        Me.Button428.Name = "Button428"
        Me.Button428.Size = New System.Drawing.Size(64, 20)
        Me.Button428.TabIndex = 95
        Me.Button428.Text = "去重粘贴"
        Me.Button428.UseVisualStyleBackColor = True
        '
        'Button188
        '
        Me.Button188.Location = New System.Drawing.Point(238, 176)
        Me.Button188.Name = "Button188"
        Me.Button188.Size = New System.Drawing.Size(41, 25)
        Me.Button188.TabIndex = 94
        Me.Button188.Text = "设范围"
        Me.Button188.UseVisualStyleBackColor = True
        '
        'Button166
        '
        Me.Button166.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button166.Location = New System.Drawing.Point(285, 176)
        Me.Button166.Name = "Button166"
        Me.Button166.Size = New System.Drawing.Size(65, 25)
        Me.Button166.TabIndex = 93
        Me.Button166.Text = "复制"
        Me.Button166.UseVisualStyleBackColor = True
        '
        'CheckBox90
        '
        Me.CheckBox90.AutoSize = True
        Me.CheckBox90.Location = New System.Drawing.Point(258, 204)
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox90.TabIndex = 49
        Me.CheckBox90.Text = "计重"
        Me.CheckBox90.UseVisualStyleBackColor = True
        '
        'CheckBox91
        '
        Me.CheckBox91.AutoSize = True
        Me.CheckBox91.Location = New System.Drawing.Point(162, 204)
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox91.TabIndex = 48
        Me.CheckBox91.Text = "A-B"
        Me.CheckBox91.UseVisualStyleBackColor = True
        '
        'CheckBox92
        '
        Me.CheckBox92.AutoSize = True
    End Sub
End Class
