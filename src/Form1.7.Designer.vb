Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'ComboBox10
        '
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
        Me.Button47.Text = "清空数据"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'RadioButton95
        '
        Me.RadioButton95.AutoSize = True
        Me.RadioButton95.Location = New System.Drawing.Point(419, 21)
        Me.RadioButton95.Name = "RadioButton95"
        Me.RadioButton95.Size = New System.Drawing.Size(143, 16)
        Me.RadioButton95.TabIndex = 26
        Me.RadioButton95.Text = "开奖号码屏蔽重复码"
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
        Me.RadioButton96.Text = "开奖号码可重复"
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
        Me.Label38.Text = "~"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label43.Location = New System.Drawing.Point(13, 23)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(77, 12)
        Me.Label43.TabIndex = 21
        Me.Label43.Text = "定位胆拖码数量"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.TabControl3)
        Me.TabPage10.Controls.Add(Me.GroupBox29)
        Me.TabPage10.Location = New System.Drawing.Point(4, 49)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(844, 577)
        Me.TabPage10.TabIndex = 5
        Me.TabPage10.Text = "9、多组胆码容错[计划1.2.3版,龙头凤尾可用]"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage15)
        Me.TabControl3.Controls.Add(Me.TabPage16)
        Me.TabControl3.Location = New System.Drawing.Point(16, 58)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(822, 511)
        Me.TabControl3.TabIndex = 53
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.gb多组胆码容错)
        Me.TabPage15.Controls.Add(Me.GroupBox38)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(814, 485)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "1"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'gb多组胆码容错
        '
        Me.gb多组胆码容错.Controls.Add(Me.Panel5)
        Me.gb多组胆码容错.Controls.Add(Me.Button423)
        Me.gb多组胆码容错.Controls.Add(Me.Button183)
        Me.gb多组胆码容错.Controls.Add(Me.Button70)
        Me.gb多组胆码容错.Controls.Add(Me.CheckBox77)
        Me.gb多组胆码容错.Controls.Add(Me.CheckBox76)
        Me.gb多组胆码容错.Controls.Add(Me.CheckBox75)
        Me.gb多组胆码容错.Controls.Add(Me.ComboBox21)
        Me.gb多组胆码容错.Controls.Add(Me.Label63)
        Me.gb多组胆码容错.Controls.Add(Me.TextBox28)
        Me.gb多组胆码容错.Controls.Add(Me.Label86)
        Me.gb多组胆码容错.Controls.Add(Me.Button35)
        Me.gb多组胆码容错.Controls.Add(Me.dgv多组不定位匹配1)
        Me.gb多组胆码容错.Controls.Add(Me.Button36)
        Me.gb多组胆码容错.Controls.Add(Me.Button37)
        Me.gb多组胆码容错.Controls.Add(Me.Button38)
        Me.gb多组胆码容错.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.gb多组胆码容错.Location = New System.Drawing.Point(6, 3)
        Me.gb多组胆码容错.Name = "gb多组胆码容错"
        Me.gb多组胆码容错.Size = New System.Drawing.Size(367, 457)
        Me.gb多组胆码容错.TabIndex = 48
        Me.gb多组胆码容错.TabStop = False
        Me.gb多组胆码容错.Text = "推荐1、精确位置不定位"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Location = New System.Drawing.Point(5, 363)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(360, 88)
        Me.Panel5.TabIndex = 96
        Me.Panel5.Tag = "9"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.NumericUpDown95)
        Me.Panel7.Controls.Add(Me.Label26)
        Me.Panel7.Controls.Add(Me.Label27)
        Me.Panel7.Controls.Add(Me.NumericUpDown96)
        Me.Panel7.Controls.Add(Me.NumericUpDown97)
        Me.Panel7.Controls.Add(Me.NumericUpDown98)
        Me.Panel7.Controls.Add(Me.Label35)
        Me.Panel7.Controls.Add(Me.Label28)
        Me.Panel7.Controls.Add(Me.Label36)
        Me.Panel7.Controls.Add(Me.NumericUpDown101)
        Me.Panel7.Controls.Add(Me.NumericUpDown102)
        Me.Panel7.Controls.Add(Me.Label41)
        Me.Panel7.Controls.Add(Me.Label34)
        Me.Panel7.Controls.Add(Me.Label42)
        Me.Panel7.Controls.Add(Me.NumericUpDown105)
        Me.Panel7.Controls.Add(Me.NumericUpDown106)
        Me.Panel7.Controls.Add(Me.NumericUpDown99)
        Me.Panel7.Controls.Add(Me.Label45)
        Me.Panel7.Controls.Add(Me.NumericUpDown103)
        Me.Panel7.Controls.Add(Me.NumericUpDown100)
        Me.Panel7.Controls.Add(Me.NumericUpDown104)
        Me.Panel7.Controls.Add(Me.Label44)
        Me.Panel7.Controls.Add(Me.Label40)
        Me.Panel7.Controls.Add(Me.Label39)
        Me.Panel7.Location = New System.Drawing.Point(1, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(355, 78)
        Me.Panel7.TabIndex = 35
        Me.Panel7.Tag = "10"
        '
        'NumericUpDown95
        '
        Me.NumericUpDown95.Location = New System.Drawing.Point(298, 51)
        Me.NumericUpDown95.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown95.Name = "NumericUpDown95"
        Me.NumericUpDown95.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown95.TabIndex = 64
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label26.Location = New System.Drawing.Point(2, 7)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(59, 12)
        Me.Label26.TabIndex = 17
        Me.Label26.Text = "第一位：{"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label27.Location = New System.Drawing.Point(115, 7)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(11, 12)
        Me.Label27.TabIndex = 32
        Me.Label27.Text = "~"
        '
        'NumericUpDown96
        '
        Me.NumericUpDown96.Location = New System.Drawing.Point(233, 51)
        Me.NumericUpDown96.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown96.Name = "NumericUpDown96"
        Me.NumericUpDown96.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown96.TabIndex = 63
        '
        'NumericUpDown97
        '
        Me.NumericUpDown97.Location = New System.Drawing.Point(61, 3)
        Me.NumericUpDown97.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown97.Name = "NumericUpDown97"
        Me.NumericUpDown97.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown97.TabIndex = 37
        '
        'NumericUpDown98
        '
        Me.NumericUpDown98.Location = New System.Drawing.Point(126, 3)
        Me.NumericUpDown98.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown98.Name = "NumericUpDown98"
        Me.NumericUpDown98.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown98.TabIndex = 38
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label35.Location = New System.Drawing.Point(180, 7)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(53, 12)
        Me.Label35.TabIndex = 39
        Me.Label35.Text = "第三位："
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label28.Location = New System.Drawing.Point(287, 55)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(11, 12)
        Me.Label28.TabIndex = 62
        Me.Label28.Text = "~"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label36.Location = New System.Drawing.Point(287, 7)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(11, 12)
        Me.Label36.TabIndex = 40
        Me.Label36.Text = "~"
        '
        'NumericUpDown101
        '
        Me.NumericUpDown101.Location = New System.Drawing.Point(233, 3)
        Me.NumericUpDown101.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown101.Name = "NumericUpDown101"
        Me.NumericUpDown101.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown101.TabIndex = 41
        '
        'NumericUpDown102
        '
        Me.NumericUpDown102.Location = New System.Drawing.Point(298, 3)
        Me.NumericUpDown102.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown102.Name = "NumericUpDown102"
        Me.NumericUpDown102.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown102.TabIndex = 42
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label41.Location = New System.Drawing.Point(8, 31)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(53, 12)
        Me.Label41.TabIndex = 49
        Me.Label41.Text = "第二位：{"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label34.Location = New System.Drawing.Point(186, 55)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(47, 12)
        Me.Label34.TabIndex = 61
        Me.Label34.Text = "第五位："
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label42.Location = New System.Drawing.Point(115, 31)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(11, 12)
        Me.Label42.TabIndex = 50
        Me.Label42.Text = "~"
        '
        'NumericUpDown105
        '
        Me.NumericUpDown105.Location = New System.Drawing.Point(61, 27)
        Me.NumericUpDown105.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown105.Name = "NumericUpDown105"
        Me.NumericUpDown105.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown105.TabIndex = 51
        '
        'NumericUpDown106
        '
        Me.NumericUpDown106.Location = New System.Drawing.Point(126, 27)
        Me.NumericUpDown106.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown106.Name = "NumericUpDown106"
        Me.NumericUpDown106.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown106.TabIndex = 52
        '
        'NumericUpDown99
        '
        Me.NumericUpDown99.Location = New System.Drawing.Point(126, 51)
        Me.NumericUpDown99.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown99.Name = "NumericUpDown99"
        Me.NumericUpDown99.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown99.TabIndex = 60
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label45.Location = New System.Drawing.Point(180, 31)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(53, 12)
        Me.Label45.TabIndex = 53
        Me.Label45.Text = "第四位：{"
        '
        'NumericUpDown103
        '
        Me.NumericUpDown103.Location = New System.Drawing.Point(298, 27)
        Me.NumericUpDown103.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown103.Name = "NumericUpDown103"
        Me.NumericUpDown103.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown103.TabIndex = 56
        '
        'NumericUpDown100
        '
        Me.NumericUpDown100.Location = New System.Drawing.Point(61, 51)
        Me.NumericUpDown100.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown100.Name = "NumericUpDown100"
        Me.NumericUpDown100.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown100.TabIndex = 59
        '
        'NumericUpDown104
        '
        Me.NumericUpDown104.Location = New System.Drawing.Point(233, 27)
        Me.NumericUpDown104.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown104.Name = "NumericUpDown104"
        Me.NumericUpDown104.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown104.TabIndex = 55
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label44.Location = New System.Drawing.Point(287, 31)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(11, 12)
        Me.Label44.TabIndex = 54
        Me.Label44.Text = "~"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label40.Location = New System.Drawing.Point(8, 55)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(53, 12)
        Me.Label40.TabIndex = 57
        Me.Label40.Text = "第六位：{"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label39.Location = New System.Drawing.Point(115, 55)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(11, 12)
        Me.Label39.TabIndex = 58
        Me.Label39.Text = "~"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.NumericUpDown16)
        Me.Panel6.Controls.Add(Me.NumericUpDown17)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Controls.Add(Me.NumericUpDown28)
        Me.Panel6.Controls.Add(Me.NumericUpDown29)
        Me.Panel6.Controls.Add(Me.NumericUpDown55)
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Controls.Add(Me.NumericUpDown56)
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Controls.Add(Me.Label23)
        Me.Panel6.Controls.Add(Me.NumericUpDown57)
        Me.Panel6.Controls.Add(Me.Label24)
        Me.Panel6.Controls.Add(Me.NumericUpDown82)
        Me.Panel6.Location = New System.Drawing.Point(2, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(355, 55)
        Me.Panel6.TabIndex = 34
        Me.Panel6.Tag = "11"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "第一位："
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.Location = New System.Drawing.Point(114, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 12)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "~"
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Location = New System.Drawing.Point(60, 4)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown16.TabIndex = 37
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.Location = New System.Drawing.Point(125, 4)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown17.TabIndex = 38
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.Location = New System.Drawing.Point(181, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "第三位："
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(288, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(11, 12)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "~"
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.Location = New System.Drawing.Point(234, 4)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown28.TabIndex = 41
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.Location = New System.Drawing.Point(299, 4)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown29.TabIndex = 42
        '
        'NumericUpDown55
        '
        Me.NumericUpDown55.Location = New System.Drawing.Point(299, 28)
        Me.NumericUpDown55.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown55.Name = "NumericUpDown55"
        Me.NumericUpDown55.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown55.TabIndex = 56
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.Location = New System.Drawing.Point(13, 32)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(47, 12)
        Me.Label21.TabIndex = 49
        Me.Label21.Text = "第二位："
        '
        'NumericUpDown56
        '
        Me.NumericUpDown56.Location = New System.Drawing.Point(234, 28)
        Me.NumericUpDown56.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown56.Name = "NumericUpDown56"
        Me.NumericUpDown56.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown56.TabIndex = 55
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.Location = New System.Drawing.Point(114, 32)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(11, 12)
        Me.Label22.TabIndex = 50
        Me.Label22.Text = "~"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.Location = New System.Drawing.Point(288, 32)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(11, 12)
        Me.Label23.TabIndex = 54
        Me.Label23.Text = "~"
        '
        'NumericUpDown57
        '
        Me.NumericUpDown57.Location = New System.Drawing.Point(60, 28)
        Me.NumericUpDown57.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown57.Name = "NumericUpDown57"
        Me.NumericUpDown57.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown57.TabIndex = 51
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label24.Location = New System.Drawing.Point(187, 32)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(47, 12)
        Me.Label24.TabIndex = 53
        Me.Label24.Text = "第五位："
        '
        'NumericUpDown82
        '
        Me.NumericUpDown82.Location = New System.Drawing.Point(125, 28)
        Me.NumericUpDown82.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown82.Name = "NumericUpDown82"
        Me.NumericUpDown82.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown82.TabIndex = 52
        '
        'Button423
        '
        Me.Button423.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button423.Location = New System.Drawing.Point(297, 215)
        Me.Button423.Name = "Button423"
        Me.Button423.Size = New System.Drawing.Size(65, 36)
        Me.Button423.TabIndex = 95
        Me.Button423.Text = "撤销删除"
        Me.Button423.UseVisualStyleBackColor = True
        '
        'Button183
        '
        Me.Button183.Location = New System.Drawing.Point(297, 291)
        Me.Button183.Name = "Button183"
        Me.Button183.Size = New System.Drawing.Size(65, 36)
        Me.Button183.TabIndex = 94
        Me.Button183.Text = "选择胆码数据"
        Me.Button183.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button70.Location = New System.Drawing.Point(297, 253)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(65, 36)
        Me.Button70.TabIndex = 93
        Me.Button70.Text = "批量删除"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Location = New System.Drawing.Point(198, 337)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox77.TabIndex = 49
        Me.CheckBox77.Text = "移除"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Location = New System.Drawing.Point(102, 337)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox76.TabIndex = 48
        Me.CheckBox76.Text = "保留"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Location = New System.Drawing.Point(150, 337)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox75.TabIndex = 47
        Me.CheckBox75.Text = "独胆"
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'ComboBox21
        '
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "12", "13", "23", "10", "11", "12", "13"})
        Me.ComboBox21.Location = New System.Drawing.Point(138, 29)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(90, 20)
        Me.ComboBox21.TabIndex = 42
        Me.ComboBox21.Tag = "12"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label63.Location = New System.Drawing.Point(121, 33)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(17, 12)
        Me.Label63.TabIndex = 41
        Me.Label63.Text = "个；"
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox28.Location = New System.Drawing.Point(49, 29)
        Me.TextBox28.Multiline = True
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(72, 21)
        Me.TextBox28.TabIndex = 28
        '
        'Label86
        '
        Me.Label86.AutoSize = True
    End Sub

End Class
