Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart30()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label539.TabIndex = 39
        Me.Label539.Text = StringResources.StringTable.GetString(7796)
        '
        'Label544
        '
        Me.Label544.AutoSize = True
        Me.Label544.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label544.ForeColor = System.Drawing.Color.Red
        Me.Label544.Location = New System.Drawing.Point(855, 631)
        Me.Label544.Name = StringResources.StringTable.GetString(62214)
        Me.Label544.Size = New System.Drawing.Size(153, 16)
        Me.Label544.TabIndex = 43
        Me.Label544.Text = StringResources.StringTable.GetString(62234)
        '
        'Label652
        '
        Me.Label652.AutoSize = True
        Me.Label652.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label652.ForeColor = System.Drawing.Color.Red
        Me.Label652.Location = New System.Drawing.Point(972, 30)
        Me.Label652.Name = StringResources.StringTable.GetString(62256)
        Me.Label652.Size = New System.Drawing.Size(26, 12)
        Me.Label652.TabIndex = 45
        Me.Label652.Text = StringResources.StringTable.GetString(62276)
        '
        'Timer4
        '
        Me.Timer4.Interval = 500
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(9, 3)
        Me.RadioButton1.Name = StringResources.StringTable.GetString(62286)
        Me.RadioButton1.Size = New System.Drawing.Size(41, 16)
        Me.RadioButton1.TabIndex = 46
        Me.RadioButton1.Text = StringResources.StringTable.GetString(62314)
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(50, 3)
        Me.RadioButton2.Name = StringResources.StringTable.GetString(62322)
        Me.RadioButton2.Size = New System.Drawing.Size(41, 16)
        Me.RadioButton2.TabIndex = 47
        Me.RadioButton2.Text = StringResources.StringTable.GetString(62350)
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Location = New System.Drawing.Point(876, 42)
        Me.Panel1.Name = StringResources.StringTable.GetString(62358)
        Me.Panel1.Size = New System.Drawing.Size(100, 21)
        Me.Panel1.TabIndex = 48
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Location = New System.Drawing.Point(71, 117)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown12.Name = StringResources.StringTable.GetString(62374)
        Me.NumericUpDown12.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown12.TabIndex = 52
        '
        'NumericUpDown52
        '
        Me.NumericUpDown52.Location = New System.Drawing.Point(6, 117)
        Me.NumericUpDown52.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown52.Name = StringResources.StringTable.GetString(62408)
        Me.NumericUpDown52.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown52.TabIndex = 51
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(60, 121)
        Me.Label1.Name = StringResources.StringTable.GetString(62442)
        Me.Label1.Size = New System.Drawing.Size(11, 12)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = StringResources.StringTable.GetString(2348)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(40, 101)
        Me.Label2.Name = StringResources.StringTable.GetString(62458)
        Me.Label2.Size = New System.Drawing.Size(47, 12)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = StringResources.StringTable.GetString(7946)
        '
        'NumericUpDown53
        '
        Me.NumericUpDown53.Location = New System.Drawing.Point(71, 163)
        Me.NumericUpDown53.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown53.Name = StringResources.StringTable.GetString(62474)
        Me.NumericUpDown53.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown53.TabIndex = 56
        '
        'NumericUpDown54
        '
        Me.NumericUpDown54.Location = New System.Drawing.Point(6, 163)
        Me.NumericUpDown54.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown54.Name = StringResources.StringTable.GetString(62508)
        Me.NumericUpDown54.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown54.TabIndex = 55
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(60, 167)
        Me.Label3.Name = StringResources.StringTable.GetString(62542)
        Me.Label3.Size = New System.Drawing.Size(11, 12)
        Me.Label3.TabIndex = 54
        Me.Label3.Text = StringResources.StringTable.GetString(2348)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(40, 147)
        Me.Label4.Name = StringResources.StringTable.GetString(62558)
        Me.Label4.Size = New System.Drawing.Size(47, 12)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = StringResources.StringTable.GetString(8080)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label59)
        Me.Panel2.Controls.Add(Me.Label58)
        Me.Panel2.Controls.Add(Me.NumericUpDown66)
        Me.Panel2.Controls.Add(Me.NumericUpDown67)
        Me.Panel2.Controls.Add(Me.Label539)
        Me.Panel2.Controls.Add(Me.Label533)
        Me.Panel2.Controls.Add(Me.NumericUpDown300)
        Me.Panel2.Controls.Add(Me.NumericUpDown299)
        Me.Panel2.Controls.Add(Me.NumericUpDown53)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.NumericUpDown54)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.NumericUpDown52)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.NumericUpDown12)
        Me.Panel2.Location = New System.Drawing.Point(2, 2)
        Me.Panel2.Name = StringResources.StringTable.GetString(62574)
        Me.Panel2.Size = New System.Drawing.Size(133, 190)
        Me.Panel2.TabIndex = 34
        Me.Panel2.Tag = StringResources.StringTable.GetString(7668)
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.NumericUpDown83)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.NumericUpDown84)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.NumericUpDown85)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.NumericUpDown86)
        Me.Panel3.Controls.Add(Me.NumericUpDown87)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.NumericUpDown88)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.NumericUpDown89)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.NumericUpDown90)
        Me.Panel3.Controls.Add(Me.NumericUpDown91)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.NumericUpDown92)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.NumericUpDown93)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.NumericUpDown94)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = StringResources.StringTable.GetString(62590)
        Me.Panel3.Size = New System.Drawing.Size(133, 279)
        Me.Panel3.TabIndex = 35
        Me.Panel3.Tag = StringResources.StringTable.GetString(6918)
        '
        'NumericUpDown83
        '
        Me.NumericUpDown83.Location = New System.Drawing.Point(68, 252)
        Me.NumericUpDown83.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown83.Name = StringResources.StringTable.GetString(62606)
        Me.NumericUpDown83.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown83.TabIndex = 64
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.Location = New System.Drawing.Point(37, 11)
        Me.Label9.Name = StringResources.StringTable.GetString(62640)
        Me.Label9.Size = New System.Drawing.Size(59, 12)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = StringResources.StringTable.GetString(6982)
        '
        'NumericUpDown84
        '
        Me.NumericUpDown84.Location = New System.Drawing.Point(3, 252)
        Me.NumericUpDown84.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown84.Name = StringResources.StringTable.GetString(62656)
        Me.NumericUpDown84.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown84.TabIndex = 63
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.Location = New System.Drawing.Point(57, 31)
        Me.Label10.Name = StringResources.StringTable.GetString(62690)
        Me.Label10.Size = New System.Drawing.Size(11, 12)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = StringResources.StringTable.GetString(2348)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.Location = New System.Drawing.Point(57, 256)
        Me.Label11.Name = StringResources.StringTable.GetString(62708)
        Me.Label11.Size = New System.Drawing.Size(11, 12)
        Me.Label11.TabIndex = 62
        Me.Label11.Text = StringResources.StringTable.GetString(2348)
        '
        'NumericUpDown85
        '
        Me.NumericUpDown85.Location = New System.Drawing.Point(3, 27)
        Me.NumericUpDown85.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown85.Name = StringResources.StringTable.GetString(62726)
        Me.NumericUpDown85.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown85.TabIndex = 37
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.Location = New System.Drawing.Point(37, 236)
        Me.Label12.Name = StringResources.StringTable.GetString(62760)
        Me.Label12.Size = New System.Drawing.Size(47, 12)
        Me.Label12.TabIndex = 61
        Me.Label12.Text = StringResources.StringTable.GetString(7308)
        '
        'NumericUpDown86
        '
        Me.NumericUpDown86.Location = New System.Drawing.Point(68, 27)
        Me.NumericUpDown86.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown86.Name = StringResources.StringTable.GetString(62778)
        Me.NumericUpDown86.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown86.TabIndex = 38
        '
        'NumericUpDown87
        '
        Me.NumericUpDown87.Location = New System.Drawing.Point(68, 206)
        Me.NumericUpDown87.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown87.Name = StringResources.StringTable.GetString(62812)
        Me.NumericUpDown87.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown87.TabIndex = 60
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.Location = New System.Drawing.Point(37, 55)
        Me.Label13.Name = StringResources.StringTable.GetString(62846)
        Me.Label13.Size = New System.Drawing.Size(53, 12)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = StringResources.StringTable.GetString(7136)
        '
        'NumericUpDown88
        '
        Me.NumericUpDown88.Location = New System.Drawing.Point(3, 206)
        Me.NumericUpDown88.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown88.Name = StringResources.StringTable.GetString(62864)
        Me.NumericUpDown88.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown88.TabIndex = 59
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.Location = New System.Drawing.Point(57, 75)
        Me.Label14.Name = StringResources.StringTable.GetString(62898)
        Me.Label14.Size = New System.Drawing.Size(11, 12)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = StringResources.StringTable.GetString(2348)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.Location = New System.Drawing.Point(57, 210)
        Me.Label15.Name = StringResources.StringTable.GetString(62916)
        Me.Label15.Size = New System.Drawing.Size(11, 12)
        Me.Label15.TabIndex = 58
        Me.Label15.Text = StringResources.StringTable.GetString(2348)
        '
        'NumericUpDown89
        '
        Me.NumericUpDown89.Location = New System.Drawing.Point(3, 71)
        Me.NumericUpDown89.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown89.Name = StringResources.StringTable.GetString(62934)
        Me.NumericUpDown89.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown89.TabIndex = 41
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.Location = New System.Drawing.Point(37, 190)
        Me.Label16.Name = StringResources.StringTable.GetString(62968)
        Me.Label16.Size = New System.Drawing.Size(53, 12)
        Me.Label16.TabIndex = 57
        Me.Label16.Text = StringResources.StringTable.GetString(7620)
        '
        'NumericUpDown90
        '
        Me.NumericUpDown90.Location = New System.Drawing.Point(68, 71)
        Me.NumericUpDown90.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown90.Name = StringResources.StringTable.GetString(62986)
        Me.NumericUpDown90.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown90.TabIndex = 42
        '
        'NumericUpDown91
        '
        Me.NumericUpDown91.Location = New System.Drawing.Point(68, 163)
        Me.NumericUpDown91.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown91.Name = StringResources.StringTable.GetString(63020)
        Me.NumericUpDown91.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown91.TabIndex = 56
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label17.Location = New System.Drawing.Point(37, 101)
        Me.Label17.Name = StringResources.StringTable.GetString(63054)
        Me.Label17.Size = New System.Drawing.Size(53, 12)
        Me.Label17.TabIndex = 49
        Me.Label17.Text = StringResources.StringTable.GetString(7276)
        '
        'NumericUpDown92
        '
        Me.NumericUpDown92.Location = New System.Drawing.Point(3, 163)
        Me.NumericUpDown92.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown92.Name = StringResources.StringTable.GetString(63072)
        Me.NumericUpDown92.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown92.TabIndex = 55
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label18.Location = New System.Drawing.Point(57, 121)
        Me.Label18.Name = StringResources.StringTable.GetString(63106)
        Me.Label18.Size = New System.Drawing.Size(11, 12)
        Me.Label18.TabIndex = 50
        Me.Label18.Text = StringResources.StringTable.GetString(2348)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.Location = New System.Drawing.Point(57, 167)
        Me.Label19.Name = StringResources.StringTable.GetString(63124)
        Me.Label19.Size = New System.Drawing.Size(11, 12)
        Me.Label19.TabIndex = 54
        Me.Label19.Text = StringResources.StringTable.GetString(2348)
        '
        'NumericUpDown93
        '
        Me.NumericUpDown93.Location = New System.Drawing.Point(3, 117)
        Me.NumericUpDown93.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown93.Name = StringResources.StringTable.GetString(63142)
        Me.NumericUpDown93.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown93.TabIndex = 51
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label20.Location = New System.Drawing.Point(37, 147)
        Me.Label20.Name = StringResources.StringTable.GetString(63176)
        Me.Label20.Size = New System.Drawing.Size(53, 12)
        Me.Label20.TabIndex = 53
        Me.Label20.Text = StringResources.StringTable.GetString(7462)
        '
        'NumericUpDown94
        '
        Me.NumericUpDown94.Location = New System.Drawing.Point(68, 117)
        Me.NumericUpDown94.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown94.Name = StringResources.StringTable.GetString(63194)
        Me.NumericUpDown94.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown94.TabIndex = 52
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.Panel3)
        Me.Panel4.Location = New System.Drawing.Point(863, 133)
        Me.Panel4.Name = StringResources.StringTable.GetString(63228)
        Me.Panel4.Size = New System.Drawing.Size(142, 285)
        Me.Panel4.TabIndex = 52
        Me.Panel4.Tag = StringResources.StringTable.GetString(6890)
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(888, 430)
        Me.CheckBox11.Name = StringResources.StringTable.GetString(63244)
        Me.CheckBox11.Size = New System.Drawing.Size(102, 16)
        Me.CheckBox11.TabIndex = 53
        Me.CheckBox11.Text = StringResources.StringTable.GetString(63268)
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(888, 448)
        Me.CheckBox12.Name = StringResources.StringTable.GetString(63286)
        Me.CheckBox12.Size = New System.Drawing.Size(102, 16)
        Me.CheckBox12.TabIndex = 54
        Me.CheckBox12.Text = StringResources.StringTable.GetString(63310)
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(888, 466)
        Me.CheckBox13.Name = StringResources.StringTable.GetString(63328)
        Me.CheckBox13.Size = New System.Drawing.Size(102, 16)
        Me.CheckBox13.TabIndex = 55
        Me.CheckBox13.Text = StringResources.StringTable.GetString(63352)
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'OpenFileDialog5
        '
        Me.OpenFileDialog5.Filter = StringResources.StringTable.GetString(61770)
        Me.OpenFileDialog5.Multiselect = True
        Me.OpenFileDialog5.Title = StringResources.StringTable.GetString(61688)
        '
        'OpenFileDialog4
        '
        Me.OpenFileDialog4.Filter = StringResources.StringTable.GetString(61770)
        Me.OpenFileDialog4.Multiselect = True
        Me.OpenFileDialog4.Title = StringResources.StringTable.GetString(61688)
        '
        'OpenFileDialog6
        '
        Me.OpenFileDialog6.Filter = StringResources.StringTable.GetString(61770)
        Me.OpenFileDialog6.Multiselect = True
        Me.OpenFileDialog6.Title = StringResources.StringTable.GetString(61688)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1011, 699)
        Me.Controls.Add(Me.CheckBox13)
        Me.Controls.Add(Me.CheckBox12)
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label652)
        Me.Controls.Add(Me.Label544)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.CheckBox67)
        Me.Controls.Add(Me.CheckBox66)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Button22)
        Me.Icon = CType(resources.GetObject(StringResources.StringTable.GetString(63370)), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = StringResources.StringTable.GetString(63394)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringResources.StringTable.GetString(63408)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.Panel59.ResumeLayout(False)
        Me.Panel59.PerformLayout()
        Me.Panel60.ResumeLayout(False)
        Me.Panel60.PerformLayout()
        Me.Panel56.ResumeLayout(False)
        Me.Panel56.PerformLayout()
        Me.Panel57.ResumeLayout(False)
        Me.Panel57.PerformLayout()
        Me.Panel58.ResumeLayout(False)
        Me.Panel58.PerformLayout()
        Me.Panel跨度.ResumeLayout(False)
        Me.Panel跨度.PerformLayout()
        Me.Panel和尾.ResumeLayout(False)
        Me.Panel和尾.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组不定位两码3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组不定位两码2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox52.ResumeLayout(False)
        Me.GroupBox52.PerformLayout()
        CType(Me.NumericUpDown68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组不定位两码1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.gb多组胆码容错.ResumeLayout(False)
        Me.gb多组胆码容错.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.NumericUpDown95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown104, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组不定位匹配1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.NumericUpDown107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown118, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.NumericUpDown119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组不定位匹配2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage16.ResumeLayout(False)
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown81, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.NumericUpDown127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组不定位匹配3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.NumericUpDown135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown146, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.NumericUpDown147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组两码积匹配1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.NumericUpDown155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown166, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.NumericUpDown167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组两码差不进位, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown182, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        CType(Me.NumericUpDown183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown185, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组两码差进位, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage18.ResumeLayout(False)
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown198, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        CType(Me.NumericUpDown199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown204, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv多组两码合差不进位, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        CType(Me.NumericUpDown207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown218, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        CType(Me.NumericUpDown219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown224, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown226, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
