Imports System.Data.OleDb
Imports System.Math
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Cryptography

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart49()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'ComboBox75
        '
        Me.ComboBox75.Location = New System.Drawing.Point(249, 24)
        Me.ComboBox75.Name = ChrW(67) & ChrW(111) & ChrW(109) & ChrW(98) & ChrW(111) & ChrW(66) & ChrW(111) & ChrW(120) & ChrW(55) & ChrW(53)
        Me.ComboBox75.Size = New System.Drawing.Size(82, 20)
        Me.ComboBox75.TabIndex = 9
        '
        'Label542
        '
        Me.Label542.AutoSize = True
        Me.Label542.Location = New System.Drawing.Point(196, 28)
        Me.Label542.Name = ChrW(76) & ChrW(97) & ChrW(98) & ChrW(101) & ChrW(108) & ChrW(53) & ChrW(52) & ChrW(50)
        Me.Label542.Size = New System.Drawing.Size(53, 12)
        Me.Label542.TabIndex = 8
        Me.Label542.Text = ChrW(29366) & ChrW(24577)
        '
        'RadioButton146
        '
        Me.RadioButton146.AutoSize = True
        Me.RadioButton146.Location = New System.Drawing.Point(472, 26)
        Me.RadioButton146.Name = ChrW(82) & ChrW(97) & ChrW(100) & ChrW(105) & ChrW(111) & ChrW(66) & ChrW(117) & ChrW(116) & ChrW(116) & ChrW(111) & ChrW(110) & ChrW(49) & ChrW(52) & ChrW(54)
        Me.RadioButton146.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton146.TabIndex = 6
        Me.RadioButton146.Text = ChrW(65)
        Me.RadioButton146.UseVisualStyleBackColor = True
        '
        'RadioButton145
        '
        Me.RadioButton145.AutoSize = True
        Me.RadioButton145.Checked = True
        Me.RadioButton145.Location = New System.Drawing.Point(342, 26)
        Me.RadioButton145.Name = ChrW(82) & ChrW(97) & ChrW(100) & ChrW(105) & ChrW(111) & ChrW(66) & ChrW(117) & ChrW(116) & ChrW(116) & ChrW(111) & ChrW(110) & ChrW(49) & ChrW(52) & ChrW(53)
        Me.RadioButton145.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton145.TabIndex = 4
        Me.RadioButton145.TabStop = True
        Me.RadioButton145.Text = ChrW(68)
        Me.RadioButton145.UseVisualStyleBackColor = True
        '
        'NumericUpDown301
        '
        Me.NumericUpDown301.Location = New System.Drawing.Point(389, 24)
        Me.NumericUpDown301.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown301.Name = ChrW(78) & ChrW(117) & ChrW(109) & ChrW(101) & ChrW(114) & ChrW(105) & ChrW(99) & ChrW(85) & ChrW(112) & ChrW(68) & ChrW(111) & ChrW(119) & ChrW(110) & ChrW(51) & ChrW(48) & ChrW(49)
        Me.NumericUpDown301.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown301.TabIndex = 3
        '
        'Label541
        '
        Me.Label541.AutoSize = True
        Me.Label541.Location = New System.Drawing.Point(440, 28)
        Me.Label541.Name = ChrW(76) & ChrW(97) & ChrW(98) & ChrW(101) & ChrW(108) & ChrW(53) & ChrW(52) & ChrW(49)
        Me.Label541.Size = New System.Drawing.Size(17, 12)
        Me.Label541.TabIndex = 2
        Me.Label541.Text = ChrW(22825)
        '
        'ComboBox74
        '
        Me.ComboBox74.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox74.FormattingEnabled = True
        Me.ComboBox74.Items.AddRange(New Object() {"直选复式", "两码合", "两码差", "两码积", "中大底"})
        Me.ComboBox74.Location = New System.Drawing.Point(59, 24)
        Me.ComboBox74.Name = ChrW(67) & ChrW(111) & ChrW(109) & ChrW(98) & ChrW(111) & ChrW(66) & ChrW(111) & ChrW(120) & ChrW(55) & ChrW(52)
        Me.ComboBox74.Size = New System.Drawing.Size(124, 20)
        Me.ComboBox74.TabIndex = 1
        '
        'Label540
        '
        Me.Label540.AutoSize = True
        Me.Label540.Location = New System.Drawing.Point(6, 28)
        Me.Label540.Name = ChrW(76) & ChrW(97) & ChrW(98) & ChrW(101) & ChrW(108) & ChrW(53) & ChrW(52) & ChrW(48)
        Me.Label540.Size = New System.Drawing.Size(53, 12)
        Me.Label540.TabIndex = 0
        Me.Label540.Text = ChrW(25311) & ChrW(21046)
        '
        'TabPage34
        '
        Me.TabPage34.Controls.Add(Me.CheckBox238)
        Me.TabPage34.Controls.Add(Me.Button594)
        Me.TabPage34.Controls.Add(Me.Button561)
        Me.TabPage34.Controls.Add(Me.Label563)
        Me.TabPage34.Controls.Add(Me.TextBox172)
        Me.TabPage34.Controls.Add(Me.Label651)
        Me.TabPage34.Controls.Add(Me.Button560)
        Me.TabPage34.Controls.Add(Me.Button559)
        Me.TabPage34.Controls.Add(Me.Panel45)
        Me.TabPage34.Controls.Add(Me.CheckBox190)
        Me.TabPage34.Controls.Add(Me.Button469)
        Me.TabPage34.Controls.Add(Me.Button468)
        Me.TabPage34.Controls.Add(Me.Panel44)
        Me.TabPage34.Controls.Add(Me.ComboBox78)
        Me.TabPage34.Controls.Add(Me.Label564)
        Me.TabPage34.Controls.Add(Me.ComboBox79)
        Me.TabPage34.Controls.Add(Me.Label565)
        Me.TabPage34.Controls.Add(Me.RadioButton153)
        Me.TabPage34.Controls.Add(Me.RadioButton152)
        Me.TabPage34.Controls.Add(Me.GroupBox141)
        Me.TabPage34.Controls.Add(Me.ComboBox77)
        Me.TabPage34.Controls.Add(Me.Label561)
        Me.TabPage34.Controls.Add(Me.GroupBox140)
        Me.TabPage34.Controls.Add(Me.Button467)
        Me.TabPage34.Controls.Add(Me.ComboBox76)
        Me.TabPage34.Controls.Add(Me.Label560)
        Me.TabPage34.Location = New System.Drawing.Point(4, 49)
        Me.TabPage34.Name = ChrW(84) & ChrW(97) & ChrW(98) & ChrW(80) & ChrW(97) & ChrW(103) & ChrW(101) & ChrW(51) & ChrW(52)
        Me.TabPage34.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage34.Size = New System.Drawing.Size(844, 551)
        Me.TabPage34.TabIndex = 18
        Me.TabPage34.Text = ChrW(25348) & ChrW(26102) & ChrW(25311) & ChrW(21046)
        Me.TabPage34.UseVisualStyleBackColor = True
        '
        'CheckBox238
        '
        Me.CheckBox238.AutoSize = True
        Me.CheckBox238.Location = New System.Drawing.Point(16, 60)
        Me.CheckBox238.Name = ChrW(67) & ChrW(104) & ChrW(101) & ChrW(99) & ChrW(107) & ChrW(66) & ChrW(111) & ChrW(120) & ChrW(50) & ChrW(51) & ChrW(56)
        Me.CheckBox238.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox238.TabIndex = 98
        Me.CheckBox238.Text = ChrW(29366) & ChrW(26426)
        Me.CheckBox238.UseVisualStyleBackColor = True
        '
        'Button594
        '
        Me.Button594.Location = New System.Drawing.Point(336, 487)
        Me.Button594.Name = ChrW(66) & ChrW(117) & ChrW(116) & ChrW(116) & ChrW(111) & ChrW(110) & ChrW(53) & ChrW(57) & ChrW(52)
        Me.Button594.Size = New System.Drawing.Size(89, 33)
        Me.Button594.TabIndex = 97
        Me.Button594.Text = ChrW(20445) & ChrW(23384)
        Me.Button594.UseVisualStyleBackColor = True
        '
        'Button561
        '
        Me.Button561.Location = New System.Drawing.Point(566, 341)
        Me.Button561.Name = ChrW(66) & ChrW(117) & ChrW(116) & ChrW(116) & ChrW(111) & ChrW(110) & ChrW(53) & ChrW(54) & ChrW(49)
        Me.Button561.Size = New System.Drawing.Size(89, 33)
        Me.Button561.TabIndex = 96
        Me.Button561.Text = ChrW(28165) & ChrW(38500) & ChrW(37325) & ChrW(25991)
        Me.Button561.UseVisualStyleBackColor = True
        '
        'Label563
        '
        Me.Label563.AutoSize = True
        Me.Label563.Location = New System.Drawing.Point(570, 448)
        Me.Label563.Name = ChrW(76) & ChrW(97) & ChrW(98) & ChrW(101) & ChrW(108) & ChrW(53) & ChrW(54) & ChrW(51)
        Me.Label563.Size = New System.Drawing.Size(47, 24)
        Me.Label563.TabIndex = 95
        Me.Label563.Text = ChrW(33258) & ChrW(21160) & vbCrLf & ChrW(23548) & ChrW(40784)
        '
        'TextBox172
        '
        Me.TextBox172.Location = New System.Drawing.Point(576, 393)
        Me.TextBox172.MaxLength = 3
        Me.TextBox172.Name = ChrW(84) & ChrW(101) & ChrW(120) & ChrW(116) & ChrW(66) & ChrW(111) & ChrW(120) & ChrW(49) & ChrW(55) & ChrW(50)
        Me.TextBox172.Size = New System.Drawing.Size(69, 21)
        Me.TextBox172.TabIndex = 94
        '
        'Label651
        '
        Me.Label651.AutoSize = True
        Me.Label651.Font = New System.Drawing.Font(ChrW(28367) & ChrW(20307), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label651.Location = New System.Drawing.Point(587, 381)
        Me.Label651.Name = ChrW(76) & ChrW(97) & ChrW(98) & ChrW(101) & ChrW(108) & ChrW(54) & ChrW(53) & ChrW(49)
        Me.Label651.Size = New System.Drawing.Size(53, 12)
        Me.Label651.TabIndex = 93
        Me.Label651.Text = ChrW(26102) & ChrW(38388) & ChrW(21442) & ChrW(25968)
        '
        'Button560
        '
        Me.Button560.Location = New System.Drawing.Point(566, 415)
        Me.Button560.Name = ChrW(66) & ChrW(117) & ChrW(116) & ChrW(116) & ChrW(111) & ChrW(110) & ChrW(53) & ChrW(54) & ChrW(48)
        Me.Button560.Size = New System.Drawing.Size(89, 33)
        Me.Button560.TabIndex = 92
        Me.Button560.Text = ChrW(31243) & ChrW(24207) & ChrW(37325) & ChrW(25991)
        Me.Button560.UseVisualStyleBackColor = True
        '
        'Button559
        '
        Me.Button559.Location = New System.Drawing.Point(566, 308)
        Me.Button559.Name = ChrW(66) & ChrW(117) & ChrW(116) & ChrW(116) & ChrW(111) & ChrW(110) & ChrW(53) & ChrW(53) & ChrW(57)
        Me.Button559.Size = New System.Drawing.Size(89, 33)
        Me.Button559.TabIndex = 91
        Me.Button559.Text = ChrW(26377) & ChrW(24207) & ChrW(37325) & ChrW(25991)
        Me.Button559.UseVisualStyleBackColor = True
        '
        'Panel45
        '
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel45.Controls.Add(Me.Button558)
        Me.Panel45.Controls.Add(Me.NumericUpDown356)
        Me.Panel45.Controls.Add(Me.Label562)
        Me.Panel45.Controls.Add(Me.NumericUpDown355)
        Me.Panel45.Controls.Add(Me.Label650)
        Me.Panel45.Location = New System.Drawing.Point(458, 60)
        Me.Panel45.Name = ChrW(80) & ChrW(97) & ChrW(110) & ChrW(101) & ChrW(108) & ChrW(52) & ChrW(53)
        Me.Panel45.Size = New System.Drawing.Size(112, 78)
        Me.Panel45.TabIndex = 90
        '
        'Button558
        '
        Me.Button558.Location = New System.Drawing.Point(12, 3)
        Me.Button558.Name = ChrW(66) & ChrW(117) & ChrW(116) & ChrW(116) & ChrW(111) & ChrW(110) & ChrW(53) & ChrW(53) & ChrW(56)
        Me.Button558.Size = New System.Drawing.Size(86, 30)
        Me.Button558.TabIndex = 84
        Me.Button558.Text = ChrW(26597) & ChrW(25226)
        Me.Button558.UseVisualStyleBackColor = True
        '
        'NumericUpDown356
        '
        Me.NumericUpDown356.Location = New System.Drawing.Point(60, 50)
        Me.NumericUpDown356.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown356.Name = ChrW(78) & ChrW(117) & ChrW(109) & ChrW(101) & ChrW(114) & ChrW(105) & ChrW(99) & ChrW(85) & ChrW(112) & ChrW(68) & ChrW(111) & ChrW(119) & ChrW(110) & ChrW(51) & ChrW(53) & ChrW(54)
        Me.NumericUpDown356.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown356.TabIndex = 87
        '
        'Label562
        '
        Me.Label562.AutoSize = True
        Me.Label562.Location = New System.Drawing.Point(16, 37)
        Me.Label562.Name = ChrW(76) & ChrW(97) & ChrW(98) & ChrW(101) & ChrW(108) & ChrW(53) & ChrW(54) & ChrW(50)
        Me.Label562.Size = New System.Drawing.Size(77, 12)
        Me.Label562.TabIndex = 85
        Me.Label562.Text = ChrW(26102)
        '
        'NumericUpDown355
        '
        Me.NumericUpDown355.Location = New System.Drawing.Point(9, 50)
        Me.NumericUpDown355.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown355.Name = ChrW(78) & ChrW(117) & ChrW(109) & ChrW(101) & ChrW(114) & ChrW(105) & ChrW(99) & ChrW(85) & ChrW(112) & ChrW(68) & ChrW(111) & ChrW(119) & ChrW(110) & ChrW(51) & ChrW(53) & ChrW(53)
        Me.NumericUpDown355.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown355.TabIndex = 86
        '
        'Label650
        '
        Me.Label650.AutoSize = True
        Me.Label650.Location = New System.Drawing.Point(49, 54)
        Me.Label650.Name = ChrW(76) & ChrW(97) & ChrW(98) & ChrW(101) & ChrW(108) & ChrW(54) & ChrW(53) & ChrW(48)
        Me.Label650.Size = New System.Drawing.Size(11, 12)
        Me.Label650.TabIndex = 88
        Me.Label650.Text = ChrW(45)
        '
        'CheckBox190
        '
        Me.CheckBox190.AutoSize = True
        Me.CheckBox190.Location = New System.Drawing.Point(421, 9)
        Me.CheckBox190.Name = ChrW(67) & ChrW(104) & ChrW(101) & ChrW(99) & ChrW(107) & ChrW(66) & ChrW(111) & ChrW(120) & ChrW(49) & ChrW(57) & ChrW(48)
        Me.CheckBox190.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox190.TabIndex = 89
        Me.CheckBox190.Text = ChrW(25490) & ChrW(20108)
        Me.CheckBox190.UseVisualStyleBackColor = True
        '
        'Button469
        '
        Me.Button469.Location = New System.Drawing.Point(431, 487)
        Me.Button469.Name = ChrW(66) & ChrW(117) & ChrW(116) & ChrW(116) & ChrW(111) & ChrW(110) & ChrW(52) & ChrW(54) & ChrW(57)
        Me.Button469.Size = New System.Drawing.Size(89, 33)
        Me.Button469.TabIndex = 46
        Me.Button469.Text = ChrW(20445) & ChrW(23384)
        Me.Button469.UseVisualStyleBackColor = True
        '
        'Button468
        '
        Me.Button468.Location = New System.Drawing.Point(151, 57)
        Me.Button468.Name = ChrW(66) & ChrW(117) & ChrW(116) & ChrW(116) & ChrW(111) & ChrW(110) & ChrW(52) & ChrW(54) & ChrW(56)
        Me.Button468.Size = New System.Drawing.Size(75, 23)
        Me.Button468.TabIndex = 80
        Me.Button468.Text = ChrW(31105) & ChrW(24182) & ChrW(25384) & ChrW(36864) & ChrW(20986)
        Me.Button468.UseVisualStyleBackColor = True
        '
        'Panel44
        '
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel44.Controls.Add(Me.Button573)
        Me.Panel44.Controls.Add(Me.CheckBox234)
        Me.Panel44.Controls.Add(Me.Button563)
        Me.Panel44.Controls.Add(Me.CheckBox225)
        Me.Panel44.Controls.Add(Me.Button557)
        Me.Panel44.Controls.Add(Me.Label644)
        Me.Panel44.Controls.Add(Me.Label645)
        Me.Panel44.Controls.Add(Me.NumericUpDown350)
        Me.Panel44.Controls.Add(Me.NumericUpDown351)
        Me.Panel44.Controls.Add(Me.NumericUpDown352)
        Me.Panel44.Controls.Add(Me.Label646)
        Me.Panel44.Controls.Add(Me.Label647)
        Me.Panel44.Controls.Add(Me.Label648)
        Me.Panel44.Controls.Add(Me.Label649)
        Me.Panel44.Controls.Add(Me.NumericUpDown353)
        Me.Panel44.Controls.Add(Me.NumericUpDown354)
        Me.Panel44.Location = New System.Drawing.Point(299, 60)
        Me.Panel44.Name = ChrW(80) & ChrW(97) & ChrW(110) & ChrW(101) & ChrW(108) & ChrW(52) & ChrW(52)
        Me.Panel44.Size = New System.Drawing.Size(153, 232)
        Me.Panel44.TabIndex = 79
        '
        'Button573
        '
        Me.Button573.Location = New System.Drawing.Point(8, 183)
        Me.Button573.Name = ChrW(66) & ChrW(117) & ChrW(116) & ChrW(116) & ChrW(111) & ChrW(110) & ChrW(53) & ChrW(55) & ChrW(51)
        Me.Button573.Size = New System.Drawing.Size(135, 25)
        Me.Button573.TabIndex = 83
        Me.Button573.Text = ChrW(21462) & ChrW(28040) & ChrW(26597) & ChrW(25226) & ChrW(30784) & ChrW(31867) & ChrW(20108)
        Me.Button573.UseVisualStyleBackColor = True
        '
        'CheckBox234
        '
        Me.CheckBox234.AutoSize = True
        Me.CheckBox234.Location = New System.Drawing.Point(13, 209)
        Me.CheckBox234.Name = ChrW(67) & ChrW(104) & ChrW(101) & ChrW(99) & ChrW(107) & ChrW(66) & ChrW(111) & ChrW(120) & ChrW(50) & ChrW(51) & ChrW(52)
        Me.CheckBox234.Size = New System.Drawing.Size(132, 16)
        Me.CheckBox234.TabIndex = 82
        Me.CheckBox234.Text = ChrW(35760) & ChrW(26680) & ChrW(31471) & ChrW(20108) & ChrW(24517) & ChrW(20837)
        Me.CheckBox234.UseVisualStyleBackColor = True
        '
        'Button563
        '
        Me.Button563.Location = New System.Drawing.Point(8, 135)
        Me.Button563.Name = ChrW(66) & ChrW(117) & ChrW(116) & ChrW(116) & ChrW(111) & ChrW(110) & ChrW(53) & ChrW(54) & ChrW(51)
        Me.Button563.Size = New System.Drawing.Size(135, 25)
        Me.Button563.TabIndex = 81
        Me.Button563.Text = ChrW(21462) & ChrW(28040) & ChrW(26597) & ChrW(25226) & ChrW(26465) & ChrW(30721) & ChrW(19968)
        Me.Button563.UseVisualStyleBackColor = True
        '
        'CheckBox225
        '
        Me.CheckBox225.AutoSize = True
        Me.CheckBox225.Location = New System.Drawing.Point(13, 161)
        Me.CheckBox225.Name = ChrW(67) & ChrW(104) & ChrW(101) & ChrW(99) & ChrW(107) & ChrW(66) & ChrW(111) & ChrW(120) & ChrW(50) & ChrW(50) & ChrW(53)
        Me.CheckBox225.Size = New System.Drawing.Size(132, 16)
        Me.CheckBox225.TabIndex = 80
        Me.CheckBox225.Text = ChrW(35760) & ChrW(26680) & ChrW(31471) & ChrW(19968) & ChrW(24517) & ChrW(20837)
        Me.CheckBox225.UseVisualStyleBackColor = True
        '
        'Button557
        '
        Me.Button557.Location = New System.Drawing.Point(26, 6)
        Me.Button557.Name = ChrW(66) & ChrW(117) & ChrW(116) & ChrW(116) & ChrW(111) & ChrW(110) & ChrW(53) & ChrW(53) & ChrW(55)
        Me.Button557.Size = New System.Drawing.Size(86, 25)
        Me.Button557.TabIndex = 67
        Me.Button557.Text = ChrW(26597) & ChrW(25226) & ChrW(21442) & ChrW(25968)
        Me.Button557.UseVisualStyleBackColor = True
        '
        'Label644
        '
        Me.Label644.AutoSize = True
        Me.Label644.Location = New System.Drawing.Point(64, 114)
        Me.Label644.Name = ChrW(76) & ChrW(97) & ChrW(98) & ChrW(101) & ChrW(108) & ChrW(54) & ChrW(52) & ChrW(52)
        Me.Label644.Size = New System.Drawing.Size(11, 12)
        Me.Label644.TabIndex = 77
        Me.Label644.Text = ChrW(45)
        '
        'Label645
        '
        Me.Label645.AutoSize = True
        Me.Label645.Location = New System.Drawing.Point(18, 43)
        Me.Label645.Name = ChrW(76) & ChrW(97) & ChrW(98) & ChrW(101) & ChrW(108) & ChrW(54) & ChrW(52) & ChrW(53)
        Me.Label645.Size = New System.Drawing.Size(17, 12)
        Me.Label645.TabIndex = 68
        Me.Label645.Text = ChrW(25968)
        '
        'NumericUpDown350
        '
        Me.NumericUpDown350.Location = New System.Drawing.Point(75, 110)
        Me.NumericUpDown350.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown350.Name = ChrW(78) & ChrW(117) & ChrW(109) & ChrW(101) & ChrW(114) & ChrW(105) & ChrW(99) & ChrW(85) & ChrW(112) & ChrW(68) & ChrW(111) & ChrW(119) & ChrW(110) & ChrW(51) & ChrW(53) & ChrW(48)
        Me.NumericUpDown350.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown350.TabIndex = 76
        '
        'NumericUpDown351
        '
        Me.NumericUpDown351.Location = New System.Drawing.Point(35, 39)
        Me.NumericUpDown351.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown351.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown351.Name = ChrW(78) & ChrW(117) & ChrW(109) & ChrW(101) & ChrW(114) & ChrW(105) & ChrW(99) & ChrW(85) & ChrW(112) & ChrW(68) & ChrW(111) & ChrW(119) & ChrW(110) & ChrW(51) & ChrW(53) & ChrW(49)
        Me.NumericUpDown351.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown351.TabIndex = 44
        Me.NumericUpDown351.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown352
        '
        Me.NumericUpDown352.Location = New System.Drawing.Point(24, 110)
        Me.NumericUpDown352.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown352.Name = ChrW(78) & ChrW(117) & ChrW(109) & ChrW(101) & ChrW(114) & ChrW(105) & ChrW(99) & ChrW(85) & ChrW(112) & ChrW(68) & ChrW(111) & ChrW(119) & ChrW(110) & ChrW(51) & ChrW(53) & ChrW(50)
        Me.NumericUpDown352.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown352.TabIndex = 75
        '
        'Label646
        '
        Me.Label646.AutoSize = True
        Me.Label646.Location = New System.Drawing.Point(75, 43)
        Me.Label646.Name = ChrW(76) & ChrW(97) & ChrW(98) & ChrW(101) & ChrW(108) & ChrW(54) & ChrW(52) & ChrW(54)
        Me.Label646.Size = New System.Drawing.Size(41, 12)
        Me.Label646.TabIndex = 69
        Me.Label646.Text = ChrW(25463) & ChrW(22791)
        '
        'Label647
        '
        Me.Label647.AutoSize = True
        Me.Label647.Location = New System.Drawing.Point(44, 97)
        Me.Label647.Name = ChrW(76) & ChrW(97) & ChrW(98) & ChrW(101) & ChrW(108) & ChrW(54) & ChrW(52) & ChrW(55)
        Me.Label647.Size = New System.Drawing.Size(53, 12)
        Me.Label647.TabIndex = 74
        Me.Label647.Text = ChrW(26102) & ChrW(20998) & ChrW(22791)
        '
        'Label648
        '
        Me.Label648.AutoSize = True
        Me.Label648.Location = New System.Drawing.Point(44, 61)
        Me.Label648.Name = ChrW(76) & ChrW(97) & ChrW(98) & ChrW(101) & ChrW(108) & ChrW(54) & ChrW(52) & ChrW(56)
        Me.Label648.Size = New System.Drawing.Size(53, 12)
        Me.Label648.TabIndex = 70
        Me.Label648.Text = ChrW(26102) & ChrW(31186) & ChrW(22791)
        '
        'Label649
        '
        Me.Label649.AutoSize = True
        Me.Label649.Location = New System.Drawing.Point(64, 78)
        Me.Label649.Name = ChrW(76) & ChrW(97) & ChrW(98) & ChrW(101) & ChrW(108) & ChrW(54) & ChrW(52) & ChrW(57)
        Me.Label649.Size = New System.Drawing.Size(11, 12)
        Me.Label649.TabIndex = 73
        Me.Label649.Text = ChrW(45)
        '
        'NumericUpDown353
        '
        Me.NumericUpDown353.Location = New System.Drawing.Point(24, 74)
        Me.NumericUpDown353.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown353.Name = ChrW(78) & ChrW(117) & ChrW(109) & ChrW(101) & ChrW(114) & ChrW(105) & ChrW(99) & ChrW(85) & ChrW(112) & ChrW(68) & ChrW(111) & ChrW(119) & ChrW(110) & ChrW(51) & ChrW(53) & ChrW(51)
        Me.NumericUpDown353.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown353.TabIndex = 71
        '
        'NumericUpDown354
        '
        Me.NumericUpDown354.Location = New System.Drawing.Point(75, 74)
        Me.NumericUpDown354.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown354.Name = ChrW(78) & ChrW(117) & ChrW(109) & ChrW(101) & ChrW(114) & ChrW(105) & ChrW(99) & ChrW(85) & ChrW(112) & ChrW(68) & ChrW(111) & ChrW(119) & ChrW(110) & ChrW(51) & ChrW(53) & ChrW(52)
        Me.NumericUpDown354.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown354.TabIndex = 72
        '
        'ComboBox78
        '
        Me.ComboBox78.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox78.FormattingEnabled = True
        Me.ComboBox78.Items.AddRange(New Object() {ChrW(32)  & ChrW(32)  & ChrW(32)  & ChrW(32), ChrW(49)  & ChrW(32)  & ChrW(32)  & ChrW(32), ChrW(49)  & ChrW(46)  & ChrW(32)  & ChrW(32), ChrW(49)  & ChrW(46)  & ChrW(53)  & ChrW(32), ChrW(50)  & ChrW(32)  & ChrW(32)  & ChrW(32), ChrW(50)  & ChrW(46)  & ChrW(52)  & ChrW(32), ChrW(50)  & ChrW(46)  & ChrW(53)  & ChrW(53), ChrW(51)  & ChrW(32)  & ChrW(32)  & ChrW(32), ChrW(51)  & ChrW(46)  & ChrW(53)  & ChrW(32), ChrW(52)  & ChrW(32)  & ChrW(32)  & ChrW(32), ChrW(53)  & ChrW(32)  & ChrW(32)  & ChrW(32), ChrW(54)  & ChrW(32)  & ChrW(32)  & ChrW(32), ChrW(56)  & ChrW(32)  & ChrW(32)  & ChrW(32), ChrW(49)  & ChrW(48)  & ChrW(32)  & ChrW(32)})
        Me.ComboBox78.Location = New System.Drawing.Point(348, 31)
        Me.ComboBox78.Name = ChrW(67) & ChrW(111) & ChrW(109) & ChrW(98) & ChrW(111) & ChrW(66) & ChrW(111) & ChrW(120) & ChrW(55) & ChrW(56)
        Me.ComboBox78.Size = New System.Drawing.Size(67, 20)
        Me.ComboBox78.TabIndex = 56
        '
        'Label564
        '
        Me.Label564.AutoSize = True
        Me.Label564.Location = New System.Drawing.Point(295, 35)
        Me.Label564.Name = ChrW(76) & ChrW(97) & ChrW(98) & ChrW(101) & ChrW(108) & ChrW(53) & ChrW(54) & ChrW(52)
        Me.Label564.Size = New System.Drawing.Size(53, 12)
        Me.Label564.TabIndex = 55
        Me.Label564.Text = ChrW(29366) & ChrW(24577)
        '
        'ComboBox79
        '
        Me.ComboBox79.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox79.FormattingEnabled = True
        Me.ComboBox79.Items.AddRange(New Object() {"直选复式", "组选复式", "顺子", "对子", "豹子", "包牛牛", "两码合", "两码差", "两码差0", "两码合差", "两码积", "百十个和差", "百十个积差", "中段组", "中分解式", "中大底", "中定位复式", "百十个和", "进位合差", "同胆码", "同胆码1", "同胆码2", "同胆码3", "同胆码4"})
        Me.ComboBox79.Location = New System.Drawing.Point(165, 31)
        Me.ComboBox79.Name = ChrW(67) & ChrW(111) & ChrW(109) & ChrW(98) & ChrW(111) & ChrW(66) & ChrW(111) & ChrW(120) & ChrW(55) & ChrW(57)
        Me.ComboBox79.Size = New System.Drawing.Size(124, 20)
        Me.ComboBox79.TabIndex = 54
        '
        'Label565
        '
        Me.Label565.AutoSize = True
        Me.Label565.Location = New System.Drawing.Point(112, 35)
        Me.Label565.Name = ChrW(76) & ChrW(97) & ChrW(98) & ChrW(101) & ChrW(108) & ChrW(53) & ChrW(54) & ChrW(53)
        Me.Label565.Size = New System.Drawing.Size(53, 12)
        Me.Label565.TabIndex = 53
        Me.Label565.Text = ChrW(25311) & ChrW(21046)
        '
        'RadioButton153
        '
        Me.RadioButton153.AutoSize = True
        Me.RadioButton153.Location = New System.Drawing.Point(23, 9)
        Me.RadioButton153.Name = ChrW(82) & ChrW(97) & ChrW(100) & ChrW(105) & ChrW(111) & ChrW(66) & ChrW(117) & ChrW(116) & ChrW(116) & ChrW(111) & ChrW(110) & ChrW(49) & ChrW(53) & ChrW(51)
        Me.RadioButton153.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton153.TabIndex = 52
        Me.RadioButton153.Text = ChrW(26102) & ChrW(38388) & ChrW(21152) & ChrW(27861)
        Me.RadioButton153.UseVisualStyleBackColor = True
        '
        'RadioButton152
        '
        Me.RadioButton152.AutoSize = True
        Me.RadioButton152.Checked = True
        Me.RadioButton152.Location = New System.Drawing.Point(23, 33)
        Me.RadioButton152.Name = ChrW(82) & ChrW(97) & ChrW(100) & ChrW(105) & ChrW(111) & ChrW(66) & ChrW(117) & ChrW(116) & ChrW(116) & ChrW(111) & ChrW(110) & ChrW(49) & ChrW(53) & ChrW(50)
        Me.RadioButton152.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton152.TabIndex = 51
        Me.RadioButton152.TabStop = True
        Me.RadioButton152.Text = ChrW(25345) & ChrW(31215) & ChrW(21152) & ChrW(27861)
        Me.RadioButton152.UseVisualStyleBackColor = True
        '
        'GroupBox141
        '
        Me.GroupBox141.Controls.Add(Me.TextBox142)
        Me.GroupBox141.Location = New System.Drawing.Point(296, 298)
        Me.GroupBox141.Name = ChrW(71) & ChrW(114) & ChrW(111) & ChrW(117) & ChrW(112) & ChrW(66) & ChrW(111) & ChrW(120) & ChrW(49) & ChrW(52) & ChrW(49)
        Me.GroupBox141.Size = New System.Drawing.Size(264, 183)
        Me.GroupBox141.TabIndex = 28
        Me.GroupBox141.TabStop = False
        Me.GroupBox141.Text = ChrW(19981) & ChrW(21152) & ChrW(27861) & ChrW(31569) & ChrW(30721)
        '
        'TextBox142
        '
        Me.TextBox142.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox142.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox142.Location = New System.Drawing.Point(3, 17)
        Me.TextBox142.Multiline = True
        Me.TextBox142.Name = ChrW(84) & ChrW(101) & ChrW(120) & ChrW(116) & ChrW(66) & ChrW(111) & ChrW(120) & ChrW(49) & ChrW(52) & ChrW(50)
        Me.TextBox142.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox142.Size = New System.Drawing.Size(258, 163)
        Me.TextBox142.TabIndex = 1
        '
        'ComboBox77
        '
        Me.ComboBox77.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox77.FormattingEnabled = True
        Me.ComboBox77.Items.AddRange(New Object() {ChrW(32)  & ChrW(32)  & ChrW(32)  & ChrW(32), ChrW(49)  & ChrW(32)  & ChrW(32)  & ChrW(32), ChrW(49)  & ChrW(46)  & ChrW(32)  & ChrW(32), ChrW(49)  & ChrW(46)  & ChrW(53)  & ChrW(32), ChrW(50)  & ChrW(32)  & ChrW(32)  & ChrW(32), ChrW(50)  & ChrW(46)  & ChrW(52)  & ChrW(32), ChrW(50)  & ChrW(46)  & ChrW(53)  & ChrW(53), ChrW(51)  & ChrW(32)  & ChrW(32)  & ChrW(32), ChrW(51)  & ChrW(46)  & ChrW(53)  & ChrW(32), ChrW(52)  & ChrW(32)  & ChrW(32)  & ChrW(32), ChrW(53)  & ChrW(32)  & ChrW(32)  & ChrW(32), ChrW(54)  & ChrW(32)  & ChrW(32)  & ChrW(32), ChrW(56)  & ChrW(32)  & ChrW(32)  & ChrW(32), ChrW(49)  & ChrW(48)  & ChrW(32)  & ChrW(32), ChrW(49)  & ChrW(49)  & ChrW(32)  & ChrW(32), ChrW(49)  & ChrW(50)  & ChrW(32)  & ChrW(32), ChrW(49)  & ChrW(51)  & ChrW(32)  & ChrW(32), ChrW(49)  & ChrW(54)  & ChrW(32)  & ChrW(32), ChrW(50)  & ChrW(48)  & ChrW(32)  & ChrW(32), ChrW(50)  & ChrW(52)  & ChrW(32)  & ChrW(32), ChrW(50)  & ChrW(53)  & ChrW(32)  & ChrW(32), ChrW(50)  & ChrW(54)  & ChrW(32)  & ChrW(32), ChrW(50)  & ChrW(56)  & ChrW(32)  & ChrW(32), ChrW(51)  & ChrW(48)  & ChrW(32)  & ChrW(32), ChrW(51)  & ChrW(49)  & ChrW(32)  & ChrW(32), ChrW(51)  & ChrW(50)  & ChrW(32)  & ChrW(32), ChrW(51)  & ChrW(54)  & ChrW(32)  & ChrW(32), ChrW(51)  & ChrW(56)  & ChrW(32)  & ChrW(32), ChrW(51)  & ChrW(57)  & ChrW(32)  & ChrW(32), ChrW(52)  & ChrW(48)  & ChrW(32)  & ChrW(32), ChrW(52)  & ChrW(49)  & ChrW(32)  & ChrW(32), ChrW(52)  & ChrW(52)  & ChrW(32)  & ChrW(32), ChrW(52)  & ChrW(57)  & ChrW(32)  & ChrW(32), ChrW(53)  & ChrW(48)  & ChrW(32)  & ChrW(32), ChrW(53)  & ChrW(49)  & ChrW(32)  & ChrW(32), ChrW(53)  & ChrW(52)  & ChrW(32)  & ChrW(32), ChrW(53)  & ChrW(54)  & ChrW(32)  & ChrW(32), ChrW(53)  & ChrW(57)  & ChrW(32)  & ChrW(32), ChrW(54)  & ChrW(48)  & ChrW(32)  & ChrW(32), ChrW(54)  & ChrW(49)  & ChrW(32)  & ChrW(32), ChrW(54)  & ChrW(52)  & ChrW(32)  & ChrW(32), ChrW(54)  & ChrW(53)  & ChrW(32)  & ChrW(32), ChrW(54)  & ChrW(54)  & ChrW(32)  & ChrW(32), ChrW(54)  & ChrW(55)  & ChrW(32)  & ChrW(32), ChrW(54)  & ChrW(57)  & ChrW(32)  & ChrW(32), ChrW(55)  & ChrW(48)  & ChrW(32)  & ChrW(32), ChrW(55)  & ChrW(52)  & ChrW(32)  & ChrW(32), ChrW(55)  & ChrW(53)  & ChrW(32)  & ChrW(32), ChrW(55)  & ChrW(54)  & ChrW(32)  & ChrW(32), ChrW(55)  & ChrW(56)  & ChrW(32)  & ChrW(32), ChrW(56)  & ChrW(48)  & ChrW(32)  & ChrW(32), ChrW(56)  & ChrW(49)  & ChrW(32)  & ChrW(32), ChrW(56)  & ChrW(52)  & ChrW(32)  & ChrW(32), ChrW(56)  & ChrW(56)  & ChrW(32)  & ChrW(32), ChrW(56)  & ChrW(57)  & ChrW(32)  & ChrW(32), ChrW(57)  & ChrW(48)  & ChrW(32)  & ChrW(32), ChrW(57)  & ChrW(53)  & ChrW(32)  & ChrW(32), ChrW(49)  & ChrW(48)  & ChrW(48)  & ChrW(32), ChrW(49)  & ChrW(48)  & ChrW(49)  & ChrW(32), ChrW(49)  & ChrW(48)  & ChrW(50)  & ChrW(32), ChrW(49)  & ChrW(48)  & ChrW(57)  & ChrW(32), ChrW(49)  & ChrW(49)  & ChrW(48)  & ChrW(32), ChrW(49)  & ChrW(49)  & ChrW(49)  & ChrW(32), ChrW(49)  & ChrW(49)  & ChrW(52)  & ChrW(32), ChrW(49)  & ChrW(49)  & ChrW(55)  & ChrW(32), ChrW(49)  & ChrW(50)  & ChrW(48)  & ChrW(32), ChrW(49)  & ChrW(50)  & ChrW(52)  & ChrW(32), ChrW(49)  & ChrW(50)  & ChrW(57)  & ChrW(32), ChrW(49)  & ChrW(51)  & ChrW(50)  & ChrW(32), ChrW(49)  & ChrW(51)  & ChrW(54)  & ChrW(32), ChrW(49)  & ChrW(52)  & ChrW(48)  & ChrW(32), ChrW(49)  & ChrW(52)  & ChrW(51)  & ChrW(32), ChrW(49)  & ChrW(52)  & ChrW(56)  & ChrW(32), ChrW(49)  & ChrW(53)  & ChrW(52)  & ChrW(32), ChrW(49)  & ChrW(53)  & ChrW(54)  & ChrW(32), ChrW(49)  & ChrW(53)  & ChrW(57)  & ChrW(32), ChrW(49)  & ChrW(54)  & ChrW(48)  & ChrW(32), ChrW(49)  & ChrW(54)  & ChrW(51)  & ChrW(32), ChrW(49)  & ChrW(54)  & ChrW(56)  & ChrW(32), ChrW(49)  & ChrW(55)  & ChrW(51)  & ChrW(32), ChrW(49)  & ChrW(55)  & ChrW(54)  & ChrW(32), ChrW(49)  & ChrW(55)  & ChrW(57)  & ChrW(32), ChrW(49)  & ChrW(56)  & ChrW(54)  & ChrW(32), ChrW(49)  & ChrW(57)  & ChrW(50)  & ChrW(32), ChrW(49)  & ChrW(57)  & ChrW(52)  & ChrW(32), ChrW(49)  & ChrW(57)  & ChrW(55)  & ChrW(32), ChrW(49)  & ChrW(57)  & ChrW(56)  & ChrW(32), ChrW(49)  & ChrW(57)  & ChrW(57)  & ChrW(32), ChrW(50)  & ChrW(48)  & ChrW(48)  & ChrW(32), ChrW(50)  & ChrW(48)  & ChrW(53)  & ChrW(32), ChrW(50)  & ChrW(48)  & ChrW(56)  & ChrW(32), ChrW(50)  & ChrW(49)  & ChrW(49)  & ChrW(32), ChrW(50)  & ChrW(49)  & ChrW(55)  & ChrW(32), ChrW(50)  & ChrW(50)  & ChrW(52)  & ChrW(32), ChrW(50)  & ChrW(50)  & ChrW(57)  & ChrW(32), ChrW(50)  & ChrW(51)  & ChrW(52)  & ChrW(32), ChrW(50)  & ChrW(51)  & ChrW(57)  & ChrW(32), ChrW(50)  & ChrW(52)  & ChrW(50)  & ChrW(32), ChrW(50)  & ChrW(52)  & ChrW(55)  & ChrW(32), ChrW(50)  & ChrW(53)  & ChrW(48)  & ChrW(32), ChrW(50)  & ChrW(53)  & ChrW(55)  & ChrW(32), ChrW(50)  & ChrW(54)  & ChrW(52)  & ChrW(32), ChrW(50)  & ChrW(54)  & ChrW(55)  & ChrW(32), ChrW(50)  & ChrW(55)  & ChrW(52)  & ChrW(32), ChrW(50)  & ChrW(55)  & ChrW(55)  & ChrW(32), ChrW(50)  & ChrW(56)  & ChrW(52)  & ChrW(55), "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""})
        Me.ComboBox77.Location = New System.Drawing.Point(348, 7)
        Me.ComboBox77.Name = ChrW(67) & ChrW(111) & ChrW(109) & ChrW(98) & ChrW(111) & ChrW(66) & ChrW(111) & ChrW(120) & ChrW(55) & ChrW(55)
        Me.ComboBox77.Size = New System.Drawing.Size(67, 20)
        Me.ComboBox77.TabIndex = 26
        '
        'Label561
        '
        Me.Label561.AutoSize = True
        Me.Label561.Location = New System.Drawing.Point(295, 11)
        Me.Label561.Name = ChrW(76) & ChrW(97) & ChrW(98) & ChrW(101) & ChrW(108) & ChrW(53) & ChrW(54) & ChrW(49)
        Me.Label561.Size = New System.Drawing.Size(53, 12)
        Me.Label561.TabIndex = 25
        Me.Label561.Text = ChrW(29366) & ChrW(24577)
        '
        'GroupBox140
        '
        Me.GroupBox140.Controls.Add(Me.dgv分组容错)
        Me.GroupBox140.Location = New System.Drawing.Point(13, 86)
        Me.GroupBox140.Name = ChrW(71) & ChrW(114) & ChrW(111) & ChrW(117) & ChrW(112) & ChrW(66) & ChrW(111) & ChrW(120) & ChrW(49) & ChrW(52) & ChrW(48)
        Me.GroupBox140.Size = New System.Drawing.Size(277, 443)
        Me.GroupBox140.TabIndex = 23
        Me.GroupBox140.TabStop = False
        Me.GroupBox140.Text = ChrW(20998) & ChrW(32452) & ChrW(20869)
        '
        'dgv分组容错
        '
        Me.dgv分组容错.AllowUserToAddRows = False
        Me.dgv分组容错.AllowUserToDeleteRows = False
        Me.dgv分组容错.AllowUserToResizeColumns = False
        Me.dgv分组容错.AllowUserToResizeRows = False
        Me.dgv分组容错.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font(ChrW(28367) & ChrW(20307), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv分组容错.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgv分组容错.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv分组容错.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91})
        Me.dgv分组容错.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv分组容错.EnableHeadersVisualStyles = False
        Me.dgv分组容错.Location = New System.Drawing.Point(3, 17)
        Me.dgv分组容错.Name = ChrW(100) & ChrW(103) & ChrW(118) & ChrW(20998) & ChrW(32452) & ChrW(23481) & ChrW(38169)
        Me.dgv分组容错.RowHeadersVisible = False
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv分组容错.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.dgv分组容错.RowTemplate.Height = 18
        Me.dgv分组容错.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv分组容错.Size = New System.Drawing.Size(271, 423)
        Me.dgv分组容错.TabIndex = 55
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn90.HeaderText = ChrW(20301) & ChrW(25968)
        Me.DataGridViewTextBoxColumn90.Name = ChrW(68) & ChrW(97) & ChrW(116) & ChrW(97) & ChrW(71) & ChrW(114) & ChrW(105) & ChrW(100) & ChrW(86) & ChrW(105) & ChrW(101) & ChrW(119) & ChrW(84) & ChrW(101) & ChrW(120) & ChrW(116) & ChrW(66) & ChrW(111) & ChrW(120) & ChrW(67) & ChrW(111) & ChrW(108) & ChrW(117) & ChrW(109) & ChrW(110) & ChrW(57) & ChrW(48)
        Me.DataGridViewTextBoxColumn90.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn90.Width = 35
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn91.HeaderText = ChrW(39033) & ChrW(30721)
        Me.DataGridViewTextBoxColumn91.Name = ChrW(68) & ChrW(97) & ChrW(116) & ChrW(97) & ChrW(71) & ChrW(114) & ChrW(105) & ChrW(100) & ChrW(86) & ChrW(105) & ChrW(101) & ChrW(119) & ChrW(84) & ChrW(101) & ChrW(120) & ChrW(116) & ChrW(66) & ChrW(111) & ChrW(120) & ChrW(67) & ChrW(111) & ChrW(108) & ChrW(117) & ChrW(109) & ChrW(110) & ChrW(57) & ChrW(49)
        Me.DataGridViewTextBoxColumn91.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Button467
        '
        Me.Button467.Location = New System.Drawing.Point(76, 57)
        Me.Button467.Name = ChrW(66) & ChrW(117) & ChrW(116) & ChrW(116) & ChrW(111) & ChrW(110) & ChrW(52) & ChrW(54) & ChrW(55)
        Me.Button467.Size = New System.Drawing.Size(75, 23)
        Me.Button467.TabIndex = 22
        Me.Button467.Text = ChrW(21024) & ChrW(38500) & ChrW(26715) & ChrW(21050)
        Me.Button467.UseVisualStyleBackColor = True
        '
        'ComboBox76
        '
        Me.ComboBox76.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox76.FormattingEnabled = True
        Me.ComboBox76.Items.AddRange(New Object() {"直选复式", "组选复式", "顺子", "对子", "豹子", "包牛牛", "两码合", "两码差", "两码差0", "两码合差", "两码积", "百十个和差", "百十个积差", "中段组", "中分解式", "中大底", "中定位复式", "百十个和", "进位合差", "同胆码", "同胆码1", "同胆码2", "同胆码3", "同胆码4"})
        Me.ComboBox76.Location = New System.Drawing.Point(165, 7)
        Me.ComboBox76.Name = ChrW(67) & ChrW(111) & ChrW(109) & ChrW(98) & ChrW(111) & ChrW(66) & ChrW(111) & ChrW(120) & ChrW(55) & ChrW(54)
        Me.ComboBox76.Size = New System.Drawing.Size(124, 20)
        Me.ComboBox76.TabIndex = 21
        '
        'Label560
        '
        Me.Label560.AutoSize = True
        Me.Label560.Location = New System.Drawing.Point(112, 11)
        Me.Label560.Name = ChrW(76) & ChrW(97) & ChrW(98) & ChrW(101) & ChrW(108) & ChrW(53) & ChrW(54) & ChrW(48)
        Me.Label560.Size = New System.Drawing.Size(53, 12)
        Me.Label560.TabIndex = 20
        Me.Label560.Text = ChrW(25311) & ChrW(21046)
        '
        'TabPage35
        '
        Me.TabPage35.Controls.Add(Me.GroupBox142)
        Me.TabPage35.Controls.Add(Me.GroupBox143)
        Me.TabPage35.Controls.Add(Me.GroupBox144)
        Me.TabPage35.Controls.Add(Me.GroupBox145)
    End Sub
End Class
