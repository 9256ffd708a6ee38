Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        '
        'Panel20
        '
        Me.Panel20.Size = New System.Drawing.Size(377, 28)
        Me.Panel20.TabIndex = 57
        '
        'RadioButton86
        '
        Me.RadioButton86.AutoSize = True
        Me.RadioButton86.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton86.Location = New System.Drawing.Point(250, 9)
        Me.RadioButton86.Name = "RadioButton86"
        Me.RadioButton86.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton86.TabIndex = 13
        Me.RadioButton86.Text = "合"
        Me.RadioButton86.UseVisualStyleBackColor = True
        '
        'RadioButton85
        '
        Me.RadioButton85.AutoSize = True
        Me.RadioButton85.Checked = True
        Me.RadioButton85.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton85.Location = New System.Drawing.Point(285, 9)
        Me.RadioButton85.Name = "RadioButton85"
        Me.RadioButton85.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton85.TabIndex = 14
        Me.RadioButton85.TabStop = True
        Me.RadioButton85.Text = "值"
        Me.RadioButton85.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(7, 9)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 12)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "断码位"
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox38.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(48, 5)
        Me.TextBox38.Multiline = True
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(202, 21)
        Me.TextBox38.TabIndex = 2
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Checked = True
        Me.CheckBox48.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox48.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox48.Location = New System.Drawing.Point(320, 9)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox48.TabIndex = 15
        Me.CheckBox48.Text = "停用"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox22)
        Me.TabPage4.Controls.Add(Me.GroupBox21)
        Me.TabPage4.Controls.Add(Me.GroupBox23)
        Me.TabPage4.Controls.Add(Me.GroupBox20)
        Me.TabPage4.Controls.Add(Me.GroupBox19)
        Me.TabPage4.Controls.Add(Me.GroupBox18)
        Me.TabPage4.Controls.Add(Me.GroupBox17)
        Me.TabPage4.Controls.Add(Me.GroupBox16)
        Me.TabPage4.Controls.Add(Me.GroupBox15)
        Me.TabPage4.Controls.Add(Me.GroupBox14)
        Me.TabPage4.Location = New System.Drawing.Point(4, 49)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(844, 551)
        Me.TabPage4.TabIndex = 10
        Me.TabPage4.Text = "一至双多组两码复式"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Button50)
        Me.GroupBox22.Controls.Add(Me.Button49)
        Me.GroupBox22.Controls.Add(Me.CheckBox63)
        Me.GroupBox22.Location = New System.Drawing.Point(16, 467)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(793, 40)
        Me.GroupBox22.TabIndex = 33
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "有胆拖"
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(577, 16)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(75, 23)
        Me.Button50.TabIndex = 1
        Me.Button50.Text = "选择胆码"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(658, 16)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(75, 23)
        Me.Button49.TabIndex = 2
        Me.Button49.Text = "有胆拖"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'CheckBox63
        '
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Location = New System.Drawing.Point(739, 21)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox63.TabIndex = 0
        Me.CheckBox63.Text = "停用"
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Button41)
        Me.GroupBox21.Controls.Add(Me.Button30)
        Me.GroupBox21.Controls.Add(Me.CheckBox62)
        Me.GroupBox21.Location = New System.Drawing.Point(16, 427)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(793, 40)
        Me.GroupBox21.TabIndex = 32
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "杀胆"
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(577, 15)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(75, 23)
        Me.Button41.TabIndex = 1
        Me.Button41.Text = "选择胆码"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(658, 15)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(75, 23)
        Me.Button30.TabIndex = 2
        Me.Button30.Text = "有胆拖"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Location = New System.Drawing.Point(739, 21)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox62.TabIndex = 0
        Me.CheckBox62.Text = "停用"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CheckBox70)
        Me.GroupBox23.Controls.Add(Me.ComboBox9)
        Me.GroupBox23.Controls.Add(Me.ComboBox10)
        Me.GroupBox23.Controls.Add(Me.Button47)
        Me.GroupBox23.Controls.Add(Me.RadioButton95)
        Me.GroupBox23.Controls.Add(Me.RadioButton96)
        Me.GroupBox23.Controls.Add(Me.Label38)
        Me.GroupBox23.Controls.Add(Me.Label43)
        Me.GroupBox23.Location = New System.Drawing.Point(16, 6)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(747, 50)
        Me.GroupBox23.TabIndex = 31
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "号码相同相加大于"
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Location = New System.Drawing.Point(238, 21)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox70.TabIndex = 31
        Me.CheckBox70.Text = "不重复号"
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox9.Location = New System.Drawing.Point(149, 19)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox9.TabIndex = 30
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox10.Location = New System.Drawing.Point(90, 19)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox10.TabIndex = 29
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(577, 13)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(86, 33)
        Me.Button47.TabIndex = 27
        Me.Button47.Text = "选号码"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'RadioButton95
        '
        Me.RadioButton95.AutoSize = True
        Me.RadioButton95.Location = New System.Drawing.Point(419, 21)
        Me.RadioButton95.Name = "RadioButton95"
        Me.RadioButton95.Size = New System.Drawing.Size(143, 16)
        Me.RadioButton95.TabIndex = 26
        Me.RadioButton95.Text = "赔率累加后放大所输金额"
        Me.RadioButton95.UseVisualStyleBackColor = True
        '
        'RadioButton96
        '
        Me.RadioButton96.AutoSize = True
        Me.RadioButton96.Checked = True
        Me.RadioButton96.Location = New System.Drawing.Point(312, 21)
        Me.RadioButton96.Name = "RadioButton96"
        Me.RadioButton96.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton96.TabIndex = 25
        Me.RadioButton96.TabStop = True
        Me.RadioButton96.Text = "金额累加后赔率不变"
        Me.RadioButton96.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label38.Location = New System.Drawing.Point(138, 23)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(11, 12)
        Me.Label38.TabIndex = 24
        Me.Label38.Text = "都"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label43.Location = New System.Drawing.Point(13, 23)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(77, 12)
        Me.Label43.TabIndex = 21
        Me.Label43.Text = "所选号码相加"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Button13)
        Me.GroupBox20.Controls.Add(Me.Button26)
        Me.GroupBox20.Controls.Add(Me.CheckBox61)
        Me.GroupBox20.Location = New System.Drawing.Point(16, 337)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(793, 90)
        Me.GroupBox20.TabIndex = 28
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "双多同位"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(658, 63)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.TabIndex = 2
        Me.Button13.Text = "有胆拖"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(577, 63)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(75, 23)
        Me.Button26.TabIndex = 1
        Me.Button26.Text = "选择胆码"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Location = New System.Drawing.Point(739, 67)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox61.TabIndex = 0
        Me.CheckBox61.Text = "停用"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Button11)
        Me.GroupBox19.Controls.Add(Me.Button12)
        Me.GroupBox19.Controls.Add(Me.CheckBox47)
        Me.GroupBox19.Location = New System.Drawing.Point(16, 262)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(793, 75)
        Me.GroupBox19.TabIndex = 27
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "<<<二码转三码>>>"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(658, 49)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 2
        Me.Button11.Text = "有胆拖"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(577, 49)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 23)
        Me.Button12.TabIndex = 1
        Me.Button12.Text = "选择胆码"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Location = New System.Drawing.Point(739, 54)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox47.TabIndex = 0
        Me.CheckBox47.Text = "停用"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Button9)
        Me.GroupBox18.Controls.Add(Me.Button10)
        Me.GroupBox18.Controls.Add(Me.CheckBox45)
        Me.GroupBox18.Location = New System.Drawing.Point(16, 222)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(793, 40)
        Me.GroupBox18.TabIndex = 26
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "绝对相同"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(658, 16)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 2
        Me.Button9.Text = "有胆拖"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(577, 16)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 1
        Me.Button10.Text = "选择胆码"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Location = New System.Drawing.Point(739, 21)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox45.TabIndex = 0
        Me.CheckBox45.Text = "停用"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Button7)
        Me.GroupBox17.Controls.Add(Me.Button8)
        Me.GroupBox17.Controls.Add(Me.CheckBox41)
        Me.GroupBox17.Location = New System.Drawing.Point(16, 182)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(793, 40)
        Me.GroupBox17.TabIndex = 25
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "容错"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(658, 15)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = "有胆拖"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(577, 15)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 1
        Me.Button8.Text = "选择胆码"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Location = New System.Drawing.Point(739, 21)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox41.TabIndex = 0
        Me.CheckBox41.Text = "停用"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Button5)
        Me.GroupBox16.Controls.Add(Me.Button6)
        Me.GroupBox16.Controls.Add(Me.CheckBox40)
        Me.GroupBox16.Location = New System.Drawing.Point(16, 142)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(793, 40)
        Me.GroupBox16.TabIndex = 24
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "定位"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(658, 16)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 2
        Me.Button5.Text = "有胆拖"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(577, 16)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = "选择胆码"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Location = New System.Drawing.Point(739, 20)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox40.TabIndex = 0
        Me.CheckBox40.Text = "停用"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Button3)
        Me.GroupBox15.Controls.Add(Me.Button4)
        Me.GroupBox15.Controls.Add(Me.CheckBox39)
        Me.GroupBox15.Location = New System.Drawing.Point(16, 102)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(793, 40)
        Me.GroupBox15.TabIndex = 23
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "两码积匹配"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(658, 15)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "有胆拖"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(577, 15)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "选择胆码"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(739, 20)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox39.TabIndex = 0
        Me.CheckBox39.Text = "停用"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Button2)
        Me.GroupBox14.Controls.Add(Me.Button1)
        Me.GroupBox14.Controls.Add(Me.CheckBox38)
        Me.GroupBox14.Location = New System.Drawing.Point(16, 62)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(793, 40)
        Me.GroupBox14.TabIndex = 22
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "两码积大小单双"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(658, 16)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "有胆拖"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(577, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "选择胆码"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Location = New System.Drawing.Point(739, 20)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox38.TabIndex = 0
        Me.CheckBox38.Text = "停用"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GroupBox7)
        Me.TabPage10.Controls.Add(Me.GroupBox39)
        Me.TabPage10.Controls.Add(Me.GroupBox38)
        Me.TabPage10.Controls.Add(Me.GroupBox29)
        Me.TabPage10.Controls.Add(Me.gb多组胆码容错)
        Me.TabPage10.Location = New System.Drawing.Point(4, 49)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(844, 551)
        Me.TabPage10.TabIndex = 5
        Me.TabPage10.Text = "多组胆码容错"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button426)
        Me.GroupBox7.Controls.Add(Me.Button186)
        Me.GroupBox7.Controls.Add(Me.Button73)
        Me.GroupBox7.Controls.Add(Me.CheckBox137)
        Me.GroupBox7.Controls.Add(Me.CheckBox138)
        Me.GroupBox7.Controls.Add(Me.CheckBox139)
        Me.GroupBox7.Controls.Add(Me.Label96)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown78)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown79)
        Me.GroupBox7.Controls.Add(Me.Label98)
        Me.GroupBox7.Controls.Add(Me.ComboBox20)
        Me.GroupBox7.Controls.Add(Me.Label101)
        Me.GroupBox7.Controls.Add(Me.Label128)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown80)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown81)
        Me.GroupBox7.Controls.Add(Me.TextBox96)
        Me.GroupBox7.Controls.Add(Me.Label129)
        Me.GroupBox7.Controls.Add(Me.Label136)
        Me.GroupBox7.Controls.Add(Me.Button62)
        Me.GroupBox7.Controls.Add(Me.dgv多组两码积匹配1)
        Me.GroupBox7.Controls.Add(Me.Button63)
        Me.GroupBox7.Controls.Add(Me.Button64)
        Me.GroupBox7.Controls.Add(Me.Button65)
    End Sub
End Class
