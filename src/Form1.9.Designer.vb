Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle98 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle99 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Button118
        '
        Me.Button118.TabIndex = 2
        Me.Button118.Text = StringResources.StringTable.GetString(2518)
        Me.Button118.UseVisualStyleBackColor = True
        '
        'Button119
        '
        Me.Button119.Location = New System.Drawing.Point(297, 63)
        Me.Button119.Name = StringResources.StringTable.GetString(10218)
        Me.Button119.Size = New System.Drawing.Size(65, 36)
        Me.Button119.TabIndex = 1
        Me.Button119.Text = StringResources.StringTable.GetString(2546)
        Me.Button119.UseVisualStyleBackColor = True
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Location = New System.Drawing.Point(218, 337)
        Me.CheckBox78.Name = StringResources.StringTable.GetString(10240)
        Me.CheckBox78.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox78.TabIndex = 49
        Me.CheckBox78.Text = StringResources.StringTable.GetString(2576)
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.GroupBox39)
        Me.TabPage16.Controls.Add(Me.GroupBox7)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = StringResources.StringTable.GetString(10264)
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(814, 485)
        Me.TabPage16.TabIndex = 1
        Me.TabPage16.Text = StringResources.StringTable.GetString(2648)
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.Panel11)
        Me.GroupBox39.Controls.Add(Me.Button425)
        Me.GroupBox39.Controls.Add(Me.Button185)
        Me.GroupBox39.Controls.Add(Me.Button72)
        Me.GroupBox39.Controls.Add(Me.CheckBox81)
        Me.GroupBox39.Controls.Add(Me.CheckBox82)
        Me.GroupBox39.Controls.Add(Me.CheckBox83)
        Me.GroupBox39.Controls.Add(Me.ComboBox30)
        Me.GroupBox39.Controls.Add(Me.Label139)
        Me.GroupBox39.Controls.Add(Me.TextBox88)
        Me.GroupBox39.Controls.Add(Me.Label141)
        Me.GroupBox39.Controls.Add(Me.Button120)
        Me.GroupBox39.Controls.Add(Me.dgv多组不定位匹配3)
        Me.GroupBox39.Controls.Add(Me.Button121)
        Me.GroupBox39.Controls.Add(Me.Button122)
        Me.GroupBox39.Controls.Add(Me.Button123)
        Me.GroupBox39.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox39.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox39.Name = StringResources.StringTable.GetString(10286)
        Me.GroupBox39.Size = New System.Drawing.Size(367, 473)
        Me.GroupBox39.TabIndex = 51
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = StringResources.StringTable.GetString(10310)
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Panel12)
        Me.Panel11.Controls.Add(Me.Panel13)
        Me.Panel11.Location = New System.Drawing.Point(4, 379)
        Me.Panel11.Name = StringResources.StringTable.GetString(10388)
        Me.Panel11.Size = New System.Drawing.Size(360, 88)
        Me.Panel11.TabIndex = 97
        Me.Panel11.Tag = StringResources.StringTable.GetString(6890)
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.NumericUpDown18)
        Me.Panel12.Controls.Add(Me.Label96)
        Me.Panel12.Controls.Add(Me.Label98)
        Me.Panel12.Controls.Add(Me.NumericUpDown19)
        Me.Panel12.Controls.Add(Me.NumericUpDown20)
        Me.Panel12.Controls.Add(Me.NumericUpDown21)
        Me.Panel12.Controls.Add(Me.Label118)
        Me.Panel12.Controls.Add(Me.Label127)
        Me.Panel12.Controls.Add(Me.Label128)
        Me.Panel12.Controls.Add(Me.NumericUpDown22)
        Me.Panel12.Controls.Add(Me.NumericUpDown23)
        Me.Panel12.Controls.Add(Me.Label130)
        Me.Panel12.Controls.Add(Me.Label131)
        Me.Panel12.Controls.Add(Me.Label133)
        Me.Panel12.Controls.Add(Me.NumericUpDown24)
        Me.Panel12.Controls.Add(Me.NumericUpDown25)
        Me.Panel12.Controls.Add(Me.NumericUpDown78)
        Me.Panel12.Controls.Add(Me.Label135)
        Me.Panel12.Controls.Add(Me.NumericUpDown79)
        Me.Panel12.Controls.Add(Me.NumericUpDown80)
        Me.Panel12.Controls.Add(Me.NumericUpDown81)
        Me.Panel12.Controls.Add(Me.Label136)
        Me.Panel12.Controls.Add(Me.Label137)
        Me.Panel12.Controls.Add(Me.Label138)
        Me.Panel12.Location = New System.Drawing.Point(1, 3)
        Me.Panel12.Name = StringResources.StringTable.GetString(10406)
        Me.Panel12.Size = New System.Drawing.Size(355, 78)
        Me.Panel12.TabIndex = 35
        Me.Panel12.Tag = StringResources.StringTable.GetString(6918)
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.Location = New System.Drawing.Point(298, 51)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown18.Name = StringResources.StringTable.GetString(10424)
        Me.NumericUpDown18.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown18.TabIndex = 64
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label96.Location = New System.Drawing.Point(2, 7)
        Me.Label96.Name = StringResources.StringTable.GetString(10458)
        Me.Label96.Size = New System.Drawing.Size(59, 12)
        Me.Label96.TabIndex = 17
        Me.Label96.Text = StringResources.StringTable.GetString(6982)
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label98.Location = New System.Drawing.Point(115, 7)
        Me.Label98.Name = StringResources.StringTable.GetString(10476)
        Me.Label98.Size = New System.Drawing.Size(11, 12)
        Me.Label98.TabIndex = 32
        Me.Label98.Text = StringResources.StringTable.GetString(2348)
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.Location = New System.Drawing.Point(233, 51)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown19.Name = StringResources.StringTable.GetString(10494)
        Me.NumericUpDown19.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown19.TabIndex = 63
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.Location = New System.Drawing.Point(61, 3)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown20.Name = StringResources.StringTable.GetString(10528)
        Me.NumericUpDown20.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown20.TabIndex = 37
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.Location = New System.Drawing.Point(126, 3)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown21.Name = StringResources.StringTable.GetString(10562)
        Me.NumericUpDown21.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown21.TabIndex = 38
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label118.Location = New System.Drawing.Point(180, 7)
        Me.Label118.Name = StringResources.StringTable.GetString(10596)
        Me.Label118.Size = New System.Drawing.Size(53, 12)
        Me.Label118.TabIndex = 39
        Me.Label118.Text = StringResources.StringTable.GetString(7136)
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label127.Location = New System.Drawing.Point(287, 55)
        Me.Label127.Name = StringResources.StringTable.GetString(10616)
        Me.Label127.Size = New System.Drawing.Size(11, 12)
        Me.Label127.TabIndex = 62
        Me.Label127.Text = StringResources.StringTable.GetString(2348)
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label128.Location = New System.Drawing.Point(287, 7)
        Me.Label128.Name = StringResources.StringTable.GetString(10636)
        Me.Label128.Size = New System.Drawing.Size(11, 12)
        Me.Label128.TabIndex = 40
        Me.Label128.Text = StringResources.StringTable.GetString(2348)
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.Location = New System.Drawing.Point(233, 3)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown22.Name = StringResources.StringTable.GetString(10656)
        Me.NumericUpDown22.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown22.TabIndex = 41
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.Location = New System.Drawing.Point(298, 3)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown23.Name = StringResources.StringTable.GetString(10690)
        Me.NumericUpDown23.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown23.TabIndex = 42
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label130.Location = New System.Drawing.Point(8, 31)
        Me.Label130.Name = StringResources.StringTable.GetString(10724)
        Me.Label130.Size = New System.Drawing.Size(53, 12)
        Me.Label130.TabIndex = 49
        Me.Label130.Text = StringResources.StringTable.GetString(7276)
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label131.Location = New System.Drawing.Point(186, 55)
        Me.Label131.Name = StringResources.StringTable.GetString(10744)
        Me.Label131.Size = New System.Drawing.Size(47, 12)
        Me.Label131.TabIndex = 61
        Me.Label131.Text = StringResources.StringTable.GetString(7308)
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label133.Location = New System.Drawing.Point(115, 31)
        Me.Label133.Name = StringResources.StringTable.GetString(10764)
        Me.Label133.Size = New System.Drawing.Size(11, 12)
        Me.Label133.TabIndex = 50
        Me.Label133.Text = StringResources.StringTable.GetString(2348)
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.Location = New System.Drawing.Point(61, 27)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown24.Name = StringResources.StringTable.GetString(10784)
        Me.NumericUpDown24.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown24.TabIndex = 51
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.Location = New System.Drawing.Point(126, 27)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown25.Name = StringResources.StringTable.GetString(10818)
        Me.NumericUpDown25.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown25.TabIndex = 52
        '
        'NumericUpDown78
        '
        Me.NumericUpDown78.Location = New System.Drawing.Point(126, 51)
        Me.NumericUpDown78.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown78.Name = StringResources.StringTable.GetString(10852)
        Me.NumericUpDown78.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown78.TabIndex = 60
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label135.Location = New System.Drawing.Point(180, 31)
        Me.Label135.Name = StringResources.StringTable.GetString(10886)
        Me.Label135.Size = New System.Drawing.Size(53, 12)
        Me.Label135.TabIndex = 53
        Me.Label135.Text = StringResources.StringTable.GetString(7462)
        '
        'NumericUpDown79
        '
        Me.NumericUpDown79.Location = New System.Drawing.Point(298, 27)
        Me.NumericUpDown79.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown79.Name = StringResources.StringTable.GetString(10906)
        Me.NumericUpDown79.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown79.TabIndex = 56
        '
        'NumericUpDown80
        '
        Me.NumericUpDown80.Location = New System.Drawing.Point(61, 51)
        Me.NumericUpDown80.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown80.Name = StringResources.StringTable.GetString(10940)
        Me.NumericUpDown80.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown80.TabIndex = 59
        '
        'NumericUpDown81
        '
        Me.NumericUpDown81.Location = New System.Drawing.Point(233, 27)
        Me.NumericUpDown81.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown81.Name = StringResources.StringTable.GetString(10974)
        Me.NumericUpDown81.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown81.TabIndex = 55
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label136.Location = New System.Drawing.Point(287, 31)
        Me.Label136.Name = StringResources.StringTable.GetString(11008)
        Me.Label136.Size = New System.Drawing.Size(11, 12)
        Me.Label136.TabIndex = 54
        Me.Label136.Text = StringResources.StringTable.GetString(2348)
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label137.Location = New System.Drawing.Point(8, 55)
        Me.Label137.Name = StringResources.StringTable.GetString(11028)
        Me.Label137.Size = New System.Drawing.Size(53, 12)
        Me.Label137.TabIndex = 57
        Me.Label137.Text = StringResources.StringTable.GetString(7620)
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label138.Location = New System.Drawing.Point(115, 55)
        Me.Label138.Name = StringResources.StringTable.GetString(11048)
        Me.Label138.Size = New System.Drawing.Size(11, 12)
        Me.Label138.TabIndex = 58
        Me.Label138.Text = StringResources.StringTable.GetString(2348)
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Label140)
        Me.Panel13.Controls.Add(Me.Label142)
        Me.Panel13.Controls.Add(Me.NumericUpDown127)
        Me.Panel13.Controls.Add(Me.NumericUpDown128)
        Me.Panel13.Controls.Add(Me.Label143)
        Me.Panel13.Controls.Add(Me.Label157)
        Me.Panel13.Controls.Add(Me.NumericUpDown129)
        Me.Panel13.Controls.Add(Me.NumericUpDown130)
        Me.Panel13.Controls.Add(Me.NumericUpDown131)
        Me.Panel13.Controls.Add(Me.Label164)
        Me.Panel13.Controls.Add(Me.NumericUpDown132)
        Me.Panel13.Controls.Add(Me.Label171)
        Me.Panel13.Controls.Add(Me.Label178)
        Me.Panel13.Controls.Add(Me.NumericUpDown133)
        Me.Panel13.Controls.Add(Me.Label179)
        Me.Panel13.Controls.Add(Me.NumericUpDown134)
        Me.Panel13.Location = New System.Drawing.Point(2, 3)
        Me.Panel13.Name = StringResources.StringTable.GetString(11068)
        Me.Panel13.Size = New System.Drawing.Size(355, 55)
        Me.Panel13.TabIndex = 34
        Me.Panel13.Tag = StringResources.StringTable.GetString(7668)
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label140.Location = New System.Drawing.Point(7, 8)
        Me.Label140.Name = StringResources.StringTable.GetString(11086)
        Me.Label140.Size = New System.Drawing.Size(53, 12)
        Me.Label140.TabIndex = 17
        Me.Label140.Text = StringResources.StringTable.GetString(1032)
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label142.Location = New System.Drawing.Point(114, 8)
        Me.Label142.Name = StringResources.StringTable.GetString(11106)
        Me.Label142.Size = New System.Drawing.Size(11, 12)
        Me.Label142.TabIndex = 32
        Me.Label142.Text = StringResources.StringTable.GetString(2348)
        '
        'NumericUpDown127
        '
        Me.NumericUpDown127.Location = New System.Drawing.Point(60, 4)
        Me.NumericUpDown127.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown127.Name = StringResources.StringTable.GetString(11126)
        Me.NumericUpDown127.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown127.TabIndex = 37
        '
        'NumericUpDown128
        '
        Me.NumericUpDown128.Location = New System.Drawing.Point(125, 4)
        Me.NumericUpDown128.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown128.Name = StringResources.StringTable.GetString(11162)
        Me.NumericUpDown128.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown128.TabIndex = 38
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label143.Location = New System.Drawing.Point(181, 8)
        Me.Label143.Name = StringResources.StringTable.GetString(11198)
        Me.Label143.Size = New System.Drawing.Size(53, 12)
        Me.Label143.TabIndex = 39
        Me.Label143.Text = StringResources.StringTable.GetString(7796)
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label157.Location = New System.Drawing.Point(288, 8)
        Me.Label157.Name = StringResources.StringTable.GetString(11218)
        Me.Label157.Size = New System.Drawing.Size(11, 12)
        Me.Label157.TabIndex = 40
        Me.Label157.Text = StringResources.StringTable.GetString(2348)
        '
        'NumericUpDown129
        '
        Me.NumericUpDown129.Location = New System.Drawing.Point(234, 4)
        Me.NumericUpDown129.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown129.Name = StringResources.StringTable.GetString(11238)
        Me.NumericUpDown129.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown129.TabIndex = 41
        '
        'NumericUpDown130
        '
        Me.NumericUpDown130.Location = New System.Drawing.Point(299, 4)
        Me.NumericUpDown130.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown130.Name = StringResources.StringTable.GetString(11274)
        Me.NumericUpDown130.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown130.TabIndex = 42
        '
        'NumericUpDown131
        '
        Me.NumericUpDown131.Location = New System.Drawing.Point(299, 28)
        Me.NumericUpDown131.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown131.Name = StringResources.StringTable.GetString(11310)
        Me.NumericUpDown131.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown131.TabIndex = 56
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label164.Location = New System.Drawing.Point(13, 32)
        Me.Label164.Name = StringResources.StringTable.GetString(11346)
        Me.Label164.Size = New System.Drawing.Size(47, 12)
        Me.Label164.TabIndex = 49
        Me.Label164.Text = StringResources.StringTable.GetString(7946)
        '
        'NumericUpDown132
        '
        Me.NumericUpDown132.Location = New System.Drawing.Point(234, 28)
        Me.NumericUpDown132.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown132.Name = StringResources.StringTable.GetString(11366)
        Me.NumericUpDown132.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown132.TabIndex = 55
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label171.Location = New System.Drawing.Point(114, 32)
        Me.Label171.Name = StringResources.StringTable.GetString(11402)
        Me.Label171.Size = New System.Drawing.Size(11, 12)
        Me.Label171.TabIndex = 50
        Me.Label171.Text = StringResources.StringTable.GetString(2348)
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label178.Location = New System.Drawing.Point(288, 32)
        Me.Label178.Name = StringResources.StringTable.GetString(11422)
        Me.Label178.Size = New System.Drawing.Size(11, 12)
        Me.Label178.TabIndex = 54
        Me.Label178.Text = StringResources.StringTable.GetString(2348)
        '
        'NumericUpDown133
        '
        Me.NumericUpDown133.Location = New System.Drawing.Point(60, 28)
        Me.NumericUpDown133.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown133.Name = StringResources.StringTable.GetString(11442)
        Me.NumericUpDown133.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown133.TabIndex = 51
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label179.Location = New System.Drawing.Point(187, 32)
        Me.Label179.Name = StringResources.StringTable.GetString(11478)
        Me.Label179.Size = New System.Drawing.Size(47, 12)
        Me.Label179.TabIndex = 53
        Me.Label179.Text = StringResources.StringTable.GetString(8080)
        '
        'NumericUpDown134
        '
        Me.NumericUpDown134.Location = New System.Drawing.Point(125, 28)
        Me.NumericUpDown134.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown134.Name = StringResources.StringTable.GetString(11498)
        Me.NumericUpDown134.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown134.TabIndex = 52
        '
        'Button425
        '
        Me.Button425.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button425.Location = New System.Drawing.Point(297, 231)
        Me.Button425.Name = StringResources.StringTable.GetString(11534)
        Me.Button425.Size = New System.Drawing.Size(65, 36)
        Me.Button425.TabIndex = 95
        Me.Button425.Text = StringResources.StringTable.GetString(2256)
        Me.Button425.UseVisualStyleBackColor = True
        '
        'Button185
        '
        Me.Button185.Location = New System.Drawing.Point(297, 315)
        Me.Button185.Name = StringResources.StringTable.GetString(11556)
        Me.Button185.Size = New System.Drawing.Size(65, 36)
        Me.Button185.TabIndex = 94
        Me.Button185.Text = StringResources.StringTable.GetString(2288)
        Me.Button185.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button72.Location = New System.Drawing.Point(297, 273)
        Me.Button72.Name = StringResources.StringTable.GetString(11578)
        Me.Button72.Size = New System.Drawing.Size(65, 36)
        Me.Button72.TabIndex = 93
        Me.Button72.Text = StringResources.StringTable.GetString(2316)
        Me.Button72.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.Location = New System.Drawing.Point(205, 357)
        Me.CheckBox81.Name = StringResources.StringTable.GetString(11598)
        Me.CheckBox81.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox81.TabIndex = 49
        Me.CheckBox81.Text = StringResources.StringTable.GetString(2576)
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'CheckBox82
        '
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.Location = New System.Drawing.Point(109, 357)
        Me.CheckBox82.Name = StringResources.StringTable.GetString(11622)
        Me.CheckBox82.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox82.TabIndex = 48
        Me.CheckBox82.Text = StringResources.StringTable.GetString(2606)
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'CheckBox83
        '
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.Location = New System.Drawing.Point(157, 357)
        Me.CheckBox83.Name = StringResources.StringTable.GetString(11646)
        Me.CheckBox83.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox83.TabIndex = 47
        Me.CheckBox83.Text = StringResources.StringTable.GetString(1146)
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'ComboBox30
        '
        Me.ComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {StringResources.StringTable.GetString(2636), StringResources.StringTable.GetString(2642), StringResources.StringTable.GetString(2648), StringResources.StringTable.GetString(2654), StringResources.StringTable.GetString(2660), StringResources.StringTable.GetString(2668), StringResources.StringTable.GetString(2676), StringResources.StringTable.GetString(2684), StringResources.StringTable.GetString(2692), StringResources.StringTable.GetString(2700), StringResources.StringTable.GetString(2708), StringResources.StringTable.GetString(2718), StringResources.StringTable.GetString(2728), StringResources.StringTable.GetString(2738)})
        Me.ComboBox30.Location = New System.Drawing.Point(137, 31)
        Me.ComboBox30.Name = StringResources.StringTable.GetString(11670)
        Me.ComboBox30.Size = New System.Drawing.Size(90, 20)
        Me.ComboBox30.TabIndex = 42
        Me.ComboBox30.Tag = StringResources.StringTable.GetString(8286)
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label139.Location = New System.Drawing.Point(120, 35)
        Me.Label139.Name = StringResources.StringTable.GetString(11694)
        Me.Label139.Size = New System.Drawing.Size(17, 12)
        Me.Label139.TabIndex = 41
        Me.Label139.Text = StringResources.StringTable.GetString(2798)
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox88.Location = New System.Drawing.Point(48, 31)
        Me.TextBox88.Multiline = True
        Me.TextBox88.Name = StringResources.StringTable.GetString(11714)
        Me.TextBox88.Size = New System.Drawing.Size(72, 21)
        Me.TextBox88.TabIndex = 28
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(19, 35)
        Me.Label141.Name = StringResources.StringTable.GetString(11736)
        Me.Label141.Size = New System.Drawing.Size(29, 12)
        Me.Label141.TabIndex = 27
        Me.Label141.Text = StringResources.StringTable.GetString(8286)
        '
        'Button120
        '
        Me.Button120.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button120.Location = New System.Drawing.Point(297, 189)
        Me.Button120.Name = StringResources.StringTable.GetString(11756)
        Me.Button120.Size = New System.Drawing.Size(65, 36)
        Me.Button120.TabIndex = 12
        Me.Button120.Text = StringResources.StringTable.GetString(2462)
        Me.Button120.UseVisualStyleBackColor = True
        '
        'dgv多组不定位匹配3
        '
        Me.dgv多组不定位匹配3.AllowUserToAddRows = False
        Me.dgv多组不定位匹配3.AllowUserToDeleteRows = False
        Me.dgv多组不定位匹配3.AllowUserToResizeColumns = False
        Me.dgv多组不定位匹配3.AllowUserToResizeRows = False
        Me.dgv多组不定位匹配3.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle97.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle97.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle97.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle97.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle97.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle97.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle97.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组不定位匹配3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle97
        Me.dgv多组不定位匹配3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组不定位匹配3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewCheckBoxColumn10})
        DataGridViewCellStyle98.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle98.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle98.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle98.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle98.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle98.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle98.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组不定位匹配3.DefaultCellStyle = DataGridViewCellStyle98
        Me.dgv多组不定位匹配3.EnableHeadersVisualStyles = False
        Me.dgv多组不定位匹配3.Location = New System.Drawing.Point(6, 63)
        Me.dgv多组不定位匹配3.Name = StringResources.StringTable.GetString(11778)
        DataGridViewCellStyle99.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle99.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle99.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle99.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle99.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle99.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle99.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组不定位匹配3.RowHeadersDefaultCellStyle = DataGridViewCellStyle99
        Me.dgv多组不定位匹配3.RowHeadersVisible = False
        DataGridViewCellStyle100.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle100.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle100.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组不定位匹配3.RowsDefaultCellStyle = DataGridViewCellStyle100
        Me.dgv多组不定位匹配3.RowTemplate.Height = 18
        Me.dgv多组不定位匹配3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组不定位匹配3.Size = New System.Drawing.Size(287, 288)
        Me.dgv多组不定位匹配3.TabIndex = 11
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn32.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn32.HeaderText = StringResources.StringTable.GetString(8286)
        Me.DataGridViewTextBoxColumn32.Name = StringResources.StringTable.GetString(11804)
        Me.DataGridViewTextBoxColumn32.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn33.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn33.HeaderText = StringResources.StringTable.GetString(2942)
        Me.DataGridViewTextBoxColumn33.Name = StringResources.StringTable.GetString(11862)
        Me.DataGridViewTextBoxColumn33.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn10.HeaderText = StringResources.StringTable.GetString(1146)
        Me.DataGridViewCheckBoxColumn10.Name = StringResources.StringTable.GetString(11920)
        Me.DataGridViewCheckBoxColumn10.Width = 50
        '
        'Button121
        '
        Me.Button121.Location = New System.Drawing.Point(297, 147)
        Me.Button121.Name = StringResources.StringTable.GetString(11980)
        Me.Button121.Size = New System.Drawing.Size(65, 36)
        Me.Button121.TabIndex = 3
        Me.Button121.Text = StringResources.StringTable.GetString(2490)
        Me.Button121.UseVisualStyleBackColor = True
        '
        'Button122
        '
        Me.Button122.Location = New System.Drawing.Point(297, 105)
        Me.Button122.Name = StringResources.StringTable.GetString(12002)
        Me.Button122.Size = New System.Drawing.Size(65, 36)
        Me.Button122.TabIndex = 2
        Me.Button122.Text = StringResources.StringTable.GetString(2518)
        Me.Button122.UseVisualStyleBackColor = True
        '
        'Button123
        '
        Me.Button123.Location = New System.Drawing.Point(297, 63)
        Me.Button123.Name = StringResources.StringTable.GetString(12024)
        Me.Button123.Size = New System.Drawing.Size(65, 36)
        Me.Button123.TabIndex = 1
        Me.Button123.Text = StringResources.StringTable.GetString(2546)
        Me.Button123.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox17)
        Me.GroupBox7.Controls.Add(Me.Panel14)
        Me.GroupBox7.Controls.Add(Me.Button426)
        Me.GroupBox7.Controls.Add(Me.Button186)
        Me.GroupBox7.Controls.Add(Me.Button73)
        Me.GroupBox7.Controls.Add(Me.CheckBox138)
        Me.GroupBox7.Controls.Add(Me.CheckBox139)
        Me.GroupBox7.Controls.Add(Me.ComboBox20)
        Me.GroupBox7.Controls.Add(Me.Label101)
        Me.GroupBox7.Controls.Add(Me.TextBox96)
        Me.GroupBox7.Controls.Add(Me.Label129)
        Me.GroupBox7.Controls.Add(Me.Button62)
        Me.GroupBox7.Controls.Add(Me.dgv多组两码积匹配1)
        Me.GroupBox7.Controls.Add(Me.Button63)
        Me.GroupBox7.Controls.Add(Me.Button64)
        Me.GroupBox7.Controls.Add(Me.Button65)
        Me.GroupBox7.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(386, 6)
        Me.GroupBox7.Name = StringResources.StringTable.GetString(12046)
        Me.GroupBox7.Size = New System.Drawing.Size(367, 473)
        Me.GroupBox7.TabIndex = 52
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = StringResources.StringTable.GetString(12068)
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(205, 357)
        Me.CheckBox17.Name = StringResources.StringTable.GetString(12144)
        Me.CheckBox17.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox17.TabIndex = 98
        Me.CheckBox17.Text = StringResources.StringTable.GetString(2576)
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Panel16)
    End Sub
End Class
