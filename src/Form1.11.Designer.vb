Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.ComboBox11.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox11.Location = New System.Drawing.Point(149, 19)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox11.TabIndex = 30
        '
        'ComboBox12
        '
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox12.Location = New System.Drawing.Point(90, 19)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox12.TabIndex = 29
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(577, 13)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(86, 33)
        Me.Button48.TabIndex = 27
        Me.Button48.Text = "重置(&1)"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'RadioButton97
        '
        Me.RadioButton97.AutoSize = True
        Me.RadioButton97.Location = New System.Drawing.Point(419, 21)
        Me.RadioButton97.Name = "RadioButton97"
        Me.RadioButton97.Size = New System.Drawing.Size(143, 16)
        Me.RadioButton97.TabIndex = 26
        Me.RadioButton97.Text = "前一个包含后一个"
        Me.RadioButton97.UseVisualStyleBackColor = True
        '
        'RadioButton98
        '
        Me.RadioButton98.AutoSize = True
        Me.RadioButton98.Checked = True
        Me.RadioButton98.Location = New System.Drawing.Point(312, 21)
        Me.RadioButton98.Name = "RadioButton98"
        Me.RadioButton98.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton98.TabIndex = 25
        Me.RadioButton98.TabStop = True
        Me.RadioButton98.Text = "前一个大于后一个"
        Me.RadioButton98.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label66.Location = New System.Drawing.Point(138, 23)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(11, 12)
        Me.Label66.TabIndex = 24
        Me.Label66.Text = "-"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label67.Location = New System.Drawing.Point(13, 23)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(77, 12)
        Me.Label67.TabIndex = 21
        Me.Label67.Text = "两码和相差:"
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.TabControl4)
        Me.TabPage12.Controls.Add(Me.GroupBox31)
        Me.TabPage12.Location = New System.Drawing.Point(4, 49)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(844, 577)
        Me.TabPage12.TabIndex = 6
        Me.TabPage12.Text = "任二复式"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage17)
        Me.TabControl4.Controls.Add(Me.TabPage18)
        Me.TabControl4.Location = New System.Drawing.Point(16, 62)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(809, 507)
        Me.TabControl4.TabIndex = 56
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.GroupBox41)
        Me.TabPage17.Controls.Add(Me.GroupBox42)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(801, 481)
        Me.TabPage17.TabIndex = 0
        Me.TabPage17.Text = "任二直选复式"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.CheckBox18)
        Me.GroupBox41.Controls.Add(Me.Panel18)
        Me.GroupBox41.Controls.Add(Me.Button427)
        Me.GroupBox41.Controls.Add(Me.Button187)
        Me.GroupBox41.Controls.Add(Me.Button74)
        Me.GroupBox41.Controls.Add(Me.CheckBox88)
        Me.GroupBox41.Controls.Add(Me.CheckBox89)
        Me.GroupBox41.Controls.Add(Me.ComboBox34)
        Me.GroupBox41.Controls.Add(Me.Label153)
        Me.GroupBox41.Controls.Add(Me.TextBox90)
        Me.GroupBox41.Controls.Add(Me.Label155)
        Me.GroupBox41.Controls.Add(Me.Button128)
        Me.GroupBox41.Controls.Add(Me.dgv多组两码差不进位)
        Me.GroupBox41.Controls.Add(Me.Button129)
        Me.GroupBox41.Controls.Add(Me.Button130)
        Me.GroupBox41.Controls.Add(Me.Button131)
        Me.GroupBox41.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox41.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(367, 475)
        Me.GroupBox41.TabIndex = 52
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "两码相差斜式"
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(197, 362)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox18.TabIndex = 99
        Me.CheckBox18.Text = "斜式"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.Panel19)
        Me.Panel18.Controls.Add(Me.Panel20)
        Me.Panel18.Location = New System.Drawing.Point(4, 381)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(360, 88)
        Me.Panel18.TabIndex = 98
        Me.Panel18.Tag = "两码相差公式"
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.NumericUpDown155)
        Me.Panel19.Controls.Add(Me.Label224)
        Me.Panel19.Controls.Add(Me.Label225)
        Me.Panel19.Controls.Add(Me.NumericUpDown156)
        Me.Panel19.Controls.Add(Me.NumericUpDown157)
        Me.Panel19.Controls.Add(Me.NumericUpDown158)
        Me.Panel19.Controls.Add(Me.Label226)
        Me.Panel19.Controls.Add(Me.Label227)
        Me.Panel19.Controls.Add(Me.Label228)
        Me.Panel19.Controls.Add(Me.NumericUpDown159)
        Me.Panel19.Controls.Add(Me.NumericUpDown160)
        Me.Panel19.Controls.Add(Me.Label229)
        Me.Panel19.Controls.Add(Me.Label230)
        Me.Panel19.Controls.Add(Me.Label231)
        Me.Panel19.Controls.Add(Me.NumericUpDown161)
        Me.Panel19.Controls.Add(Me.NumericUpDown162)
        Me.Panel19.Controls.Add(Me.NumericUpDown163)
        Me.Panel19.Controls.Add(Me.Label232)
        Me.Panel19.Controls.Add(Me.NumericUpDown164)
        Me.Panel19.Controls.Add(Me.NumericUpDown165)
        Me.Panel19.Controls.Add(Me.NumericUpDown166)
        Me.Panel19.Controls.Add(Me.Label233)
        Me.Panel19.Controls.Add(Me.Label234)
        Me.Panel19.Controls.Add(Me.Label235)
        Me.Panel19.Location = New System.Drawing.Point(1, 3)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(355, 78)
        Me.Panel19.TabIndex = 35
        Me.Panel19.Tag = "两码相差十位公式"
        '
        'NumericUpDown155
        '
        Me.NumericUpDown155.Location = New System.Drawing.Point(298, 51)
        Me.NumericUpDown155.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown155.Name = "NumericUpDown155"
        Me.NumericUpDown155.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown155.TabIndex = 64
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label224.Location = New System.Drawing.Point(2, 7)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(59, 12)
        Me.Label224.TabIndex = 17
        Me.Label224.Text = "两码相差"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label225.Location = New System.Drawing.Point(115, 7)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(11, 12)
        Me.Label225.TabIndex = 32
        Me.Label225.Text = "-"
        '
        'NumericUpDown156
        '
        Me.NumericUpDown156.Location = New System.Drawing.Point(233, 51)
        Me.NumericUpDown156.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown156.Name = "NumericUpDown156"
        Me.NumericUpDown156.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown156.TabIndex = 63
        '
        'NumericUpDown157
        '
        Me.NumericUpDown157.Location = New System.Drawing.Point(61, 3)
        Me.NumericUpDown157.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown157.Name = "NumericUpDown157"
        Me.NumericUpDown157.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown157.TabIndex = 37
        '
        'NumericUpDown158
        '
        Me.NumericUpDown158.Location = New System.Drawing.Point(126, 3)
        Me.NumericUpDown158.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown158.Name = "NumericUpDown158"
        Me.NumericUpDown158.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown158.TabIndex = 38
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label226.Location = New System.Drawing.Point(180, 7)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(53, 12)
        Me.Label226.TabIndex = 39
        Me.Label226.Text = "包含号:"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label227.Location = New System.Drawing.Point(287, 55)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(11, 12)
        Me.Label227.TabIndex = 62
        Me.Label227.Text = "-"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label228.Location = New System.Drawing.Point(287, 7)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(11, 12)
        Me.Label228.TabIndex = 40
        Me.Label228.Text = "-"
        '
        'NumericUpDown159
        '
        Me.NumericUpDown159.Location = New System.Drawing.Point(233, 3)
        Me.NumericUpDown159.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown159.Name = "NumericUpDown159"
        Me.NumericUpDown159.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown159.TabIndex = 41
        '
        'NumericUpDown160
        '
        Me.NumericUpDown160.Location = New System.Drawing.Point(298, 3)
        Me.NumericUpDown160.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown160.Name = "NumericUpDown160"
        Me.NumericUpDown160.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown160.TabIndex = 42
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label229.Location = New System.Drawing.Point(8, 31)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(53, 12)
        Me.Label229.TabIndex = 49
        Me.Label229.Text = "待选号:"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label230.Location = New System.Drawing.Point(186, 55)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(47, 12)
        Me.Label230.TabIndex = 61
        Me.Label230.Text = "第五位:"
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label231.Location = New System.Drawing.Point(115, 31)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(11, 12)
        Me.Label231.TabIndex = 50
        Me.Label231.Text = "-"
        '
        'NumericUpDown161
        '
        Me.NumericUpDown161.Location = New System.Drawing.Point(61, 27)
        Me.NumericUpDown161.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown161.Name = "NumericUpDown161"
        Me.NumericUpDown161.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown161.TabIndex = 51
        '
        'NumericUpDown162
        '
        Me.NumericUpDown162.Location = New System.Drawing.Point(126, 27)
        Me.NumericUpDown162.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown162.Name = "NumericUpDown162"
        Me.NumericUpDown162.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown162.TabIndex = 52
        '
        'NumericUpDown163
        '
        Me.NumericUpDown163.Location = New System.Drawing.Point(126, 51)
        Me.NumericUpDown163.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown163.Name = "NumericUpDown163"
        Me.NumericUpDown163.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown163.TabIndex = 60
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label232.Location = New System.Drawing.Point(180, 31)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(53, 12)
        Me.Label232.TabIndex = 53
        Me.Label232.Text = "待选号:"
        '
        'NumericUpDown164
        '
        Me.NumericUpDown164.Location = New System.Drawing.Point(298, 27)
        Me.NumericUpDown164.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown164.Name = "NumericUpDown164"
        Me.NumericUpDown164.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown164.TabIndex = 56
        '
        'NumericUpDown165
        '
        Me.NumericUpDown165.Location = New System.Drawing.Point(61, 51)
        Me.NumericUpDown165.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown165.Name = "NumericUpDown165"
        Me.NumericUpDown165.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown165.TabIndex = 59
        '
        'NumericUpDown166
        '
        Me.NumericUpDown166.Location = New System.Drawing.Point(233, 27)
        Me.NumericUpDown166.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown166.Name = "NumericUpDown166"
        Me.NumericUpDown166.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown166.TabIndex = 55
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label233.Location = New System.Drawing.Point(287, 31)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(11, 12)
        Me.Label233.TabIndex = 54
        Me.Label233.Text = "-"
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label234.Location = New System.Drawing.Point(8, 55)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(53, 12)
        Me.Label234.TabIndex = 57
        Me.Label234.Text = "第二位:"
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label235.Location = New System.Drawing.Point(115, 55)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(11, 12)
        Me.Label235.TabIndex = 58
        Me.Label235.Text = "-"
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.Label236)
        Me.Panel20.Controls.Add(Me.Label237)
        Me.Panel20.Controls.Add(Me.NumericUpDown167)
        Me.Panel20.Controls.Add(Me.NumericUpDown168)
        Me.Panel20.Controls.Add(Me.Label238)
        Me.Panel20.Controls.Add(Me.Label239)
        Me.Panel20.Controls.Add(Me.NumericUpDown169)
        Me.Panel20.Controls.Add(Me.NumericUpDown170)
        Me.Panel20.Controls.Add(Me.NumericUpDown171)
        Me.Panel20.Controls.Add(Me.Label240)
        Me.Panel20.Controls.Add(Me.NumericUpDown172)
        Me.Panel20.Controls.Add(Me.Label241)
        Me.Panel20.Controls.Add(Me.Label242)
        Me.Panel20.Controls.Add(Me.NumericUpDown173)
        Me.Panel20.Controls.Add(Me.Label243)
        Me.Panel20.Controls.Add(Me.NumericUpDown174)
        Me.Panel20.Location = New System.Drawing.Point(2, 3)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(355, 55)
        Me.Panel20.TabIndex = 34
        Me.Panel20.Tag = "两码相差个位公式"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label236.Location = New System.Drawing.Point(7, 8)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(53, 12)
        Me.Label236.TabIndex = 17
        Me.Label236.Text = "(个位)"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label237.Location = New System.Drawing.Point(114, 8)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(11, 12)
        Me.Label237.TabIndex = 32
        Me.Label237.Text = "-"
        '
        'NumericUpDown167
        '
        Me.NumericUpDown167.Location = New System.Drawing.Point(60, 4)
        Me.NumericUpDown167.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown167.Name = "NumericUpDown167"
        Me.NumericUpDown167.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown167.TabIndex = 37
        '
        'NumericUpDown168
        '
        Me.NumericUpDown168.Location = New System.Drawing.Point(125, 4)
        Me.NumericUpDown168.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown168.Name = "NumericUpDown168"
        Me.NumericUpDown168.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown168.TabIndex = 38
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label238.Location = New System.Drawing.Point(181, 8)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(53, 12)
        Me.Label238.TabIndex = 39
        Me.Label238.Text = "包含号:"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label239.Location = New System.Drawing.Point(288, 8)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(11, 12)
        Me.Label239.TabIndex = 40
        Me.Label239.Text = "-"
        '
        'NumericUpDown169
        '
        Me.NumericUpDown169.Location = New System.Drawing.Point(234, 4)
        Me.NumericUpDown169.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown169.Name = "NumericUpDown169"
        Me.NumericUpDown169.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown169.TabIndex = 41
        '
        'NumericUpDown170
        '
        Me.NumericUpDown170.Location = New System.Drawing.Point(299, 4)
        Me.NumericUpDown170.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown170.Name = "NumericUpDown170"
        Me.NumericUpDown170.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown170.TabIndex = 42
        '
        'NumericUpDown171
        '
        Me.NumericUpDown171.Location = New System.Drawing.Point(299, 28)
        Me.NumericUpDown171.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown171.Name = "NumericUpDown171"
        Me.NumericUpDown171.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown171.TabIndex = 56
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label240.Location = New System.Drawing.Point(13, 32)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(47, 12)
        Me.Label240.TabIndex = 49
        Me.Label240.Text = "待选号"
        '
        'NumericUpDown172
        '
        Me.NumericUpDown172.Location = New System.Drawing.Point(234, 28)
        Me.NumericUpDown172.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown172.Name = "NumericUpDown172"
        Me.NumericUpDown172.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown172.TabIndex = 55
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label241.Location = New System.Drawing.Point(114, 32)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(11, 12)
        Me.Label241.TabIndex = 50
        Me.Label241.Text = "-"
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label242.Location = New System.Drawing.Point(186, 32)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(47, 12)
        Me.Label242.TabIndex = 61
        Me.Label242.Text = "第五位"
        '
        'NumericUpDown173
        '
        Me.NumericUpDown173.Location = New System.Drawing.Point(61, 28)
        Me.NumericUpDown173.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown173.Name = "NumericUpDown173"
        Me.NumericUpDown173.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown173.TabIndex = 51
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label243.Location = New System.Drawing.Point(287, 32)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(11, 12)
        Me.Label243.TabIndex = 54
        Me.Label243.Text = "-"
        '
        'NumericUpDown174
        '
        Me.NumericUpDown174.Location = New System.Drawing.Point(126, 28)
        Me.NumericUpDown174.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown174.Name = "NumericUpDown174"
        Me.NumericUpDown174.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown174.TabIndex = 52
        '
    End Sub
End Class
