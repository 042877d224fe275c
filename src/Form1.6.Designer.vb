Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'ComboBox8
        '
        Me.ComboBox8.Items.AddRange(New Object() {"龙", "鼠", "牛", "虎", "兔", "马", "羊", "猴", "鸡", "狗", "猪", "鼠", "牛", "虎", "兔", "龙", "鸡", "狗", "猪", "鼠", "牛", "虎", "兔", "马", "羊", "猴", "鸡", "龙", "鸡", "狗", "蛇", "鼠", "牛", "虎", "兔", "马", "羊", "猴", "蛇", "龙", "鼠", "牛", "兔", "马", "羊", "猴", "狗", "猪", "鼠", "牛", "虎", "兔", "马", "羊", "猴", "鸡", "狗", "猪", "鼠", "牛", "虎", "兔", "马", "羊", "猴", "鸡", "狗", "猪", "鼠", "牛", "虎", "兔", "马", "羊", "猴", "鸡", "狗", "猪", "鼠", "牛", "虎", "兔", "马", "羊", "猴", "鸡", "狗", "猪", "鼠", "牛", "虎", "兔", "马", "羊", "猴", "鸡", "狗", "猪", "鼠", "牛", "虎"})
        Me.ComboBox8.Location = New System.Drawing.Point(90, 19)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox8.TabIndex = 29
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(577, 13)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(86, 33)
        Me.Button46.TabIndex = 27
        Me.Button46.Text = "保存参数"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'RadioButton91
        '
        Me.RadioButton91.AutoSize = True
        Me.RadioButton91.Location = New System.Drawing.Point(419, 21)
        Me.RadioButton91.Name = "RadioButton91"
        Me.RadioButton91.Size = New System.Drawing.Size(143, 16)
        Me.RadioButton91.TabIndex = 26
        Me.RadioButton91.Text = "例: 鞭炮&爆竹&礼花弹"
        Me.RadioButton91.UseVisualStyleBackColor = True
        '
        'RadioButton92
        '
        Me.RadioButton92.AutoSize = True
        Me.RadioButton92.Checked = True
        Me.RadioButton92.Location = New System.Drawing.Point(312, 21)
        Me.RadioButton92.Name = "RadioButton92"
        Me.RadioButton92.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton92.TabIndex = 25
        Me.RadioButton92.TabStop = True
        Me.RadioButton92.Text = "例: 掘土机&3零13"
        Me.RadioButton92.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.Location = New System.Drawing.Point(138, 23)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(11, 12)
        Me.Label25.TabIndex = 24
        Me.Label25.Text = "|"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label37.Location = New System.Drawing.Point(13, 23)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(77, 12)
        Me.Label37.TabIndex = 21
        Me.Label37.Text = "当前第二生肖"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TabControl1)
        Me.TabPage4.Controls.Add(Me.GroupBox23)
        Me.TabPage4.Location = New System.Drawing.Point(4, 49)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(844, 577)
        Me.TabPage4.TabIndex = 10
        Me.TabPage4.Text = "50赔&组三&二中二"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Location = New System.Drawing.Point(16, 61)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(822, 511)
        Me.TabControl1.TabIndex = 34
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Controls.Add(Me.GroupBox15)
        Me.TabPage2.Controls.Add(Me.GroupBox16)
        Me.TabPage2.Controls.Add(Me.GroupBox17)
        Me.TabPage2.Controls.Add(Me.GroupBox18)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(814, 485)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "000赔"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Button2)
        Me.GroupBox14.Controls.Add(Me.Button1)
        Me.GroupBox14.Controls.Add(Me.CheckBox38)
        Me.GroupBox14.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(793, 95)
        Me.GroupBox14.TabIndex = 22
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "龙鸭狗&3零&13组"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(658, 71)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 20)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "一键反选"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(577, 71)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 20)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "一键全选"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Location = New System.Drawing.Point(739, 75)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox38.TabIndex = 0
        Me.CheckBox38.Text = "禁用"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Button3)
        Me.GroupBox15.Controls.Add(Me.Button4)
        Me.GroupBox15.Controls.Add(Me.CheckBox39)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 101)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(793, 95)
        Me.GroupBox15.TabIndex = 23
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "牛羊苟&7零&14组"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(658, 71)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 20)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "一键反选"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(577, 71)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 20)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "一键全选"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(739, 73)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox39.TabIndex = 0
        Me.CheckBox39.Text = "禁用"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Button5)
        Me.GroupBox16.Controls.Add(Me.Button6)
        Me.GroupBox16.Controls.Add(Me.CheckBox40)
        Me.GroupBox16.Location = New System.Drawing.Point(6, 196)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(793, 95)
        Me.GroupBox16.TabIndex = 24
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "猪鼠兔&8零&16组"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(659, 71)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 20)
        Me.Button5.TabIndex = 2
        Me.Button5.Text = "一键反选"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(578, 71)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 20)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = "一键全选"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Location = New System.Drawing.Point(740, 73)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox40.TabIndex = 0
        Me.CheckBox40.Text = "禁用"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Button7)
        Me.GroupBox17.Controls.Add(Me.Button8)
        Me.GroupBox17.Controls.Add(Me.CheckBox41)
        Me.GroupBox17.Location = New System.Drawing.Point(6, 291)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(793, 95)
        Me.GroupBox17.TabIndex = 25
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "蛇马猴&5零&16组"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(658, 71)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 20)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = "一键反选"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(577, 71)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 20)
        Me.Button8.TabIndex = 1
        Me.Button8.Text = "一键全选"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Location = New System.Drawing.Point(739, 73)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox41.TabIndex = 0
        Me.CheckBox41.Text = "禁用"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Button9)
        Me.GroupBox18.Controls.Add(Me.Button10)
        Me.GroupBox18.Controls.Add(Me.CheckBox45)
        Me.GroupBox18.Location = New System.Drawing.Point(6, 386)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(793, 95)
        Me.GroupBox18.TabIndex = 26
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "鸡狗猪&8零&16特例组"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(658, 71)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 20)
        Me.Button9.TabIndex = 2
        Me.Button9.Text = "一键反选"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(577, 71)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 20)
        Me.Button10.TabIndex = 1
        Me.Button10.Text = "一键全选"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Location = New System.Drawing.Point(739, 74)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox45.TabIndex = 0
        Me.CheckBox45.Text = "禁用"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox19)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(814, 485)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = "一中一"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Button11)
        Me.GroupBox19.Controls.Add(Me.Button12)
        Me.GroupBox19.Controls.Add(Me.CheckBox47)
        Me.GroupBox19.Location = New System.Drawing.Point(6, 5)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(793, 477)
        Me.GroupBox19.TabIndex = 27
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "整肖所有组"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(659, 456)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 20)
        Me.Button11.TabIndex = 2
        Me.Button11.Text = "一键反选"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(578, 456)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 20)
        Me.Button12.TabIndex = 1
        Me.Button12.Text = "一键全选"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Location = New System.Drawing.Point(740, 459)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox47.TabIndex = 0
        Me.CheckBox47.Text = "禁用"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.GroupBox20)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(814, 485)
        Me.TabPage14.TabIndex = 3
        Me.TabPage14.Text = "二中二特码包三"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Button13)
        Me.GroupBox20.Controls.Add(Me.Button26)
        Me.GroupBox20.Controls.Add(Me.CheckBox61)
        Me.GroupBox20.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(793, 479)
        Me.GroupBox20.TabIndex = 28
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "整肖除特码"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(659, 457)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 20)
        Me.Button13.TabIndex = 2
        Me.Button13.Text = "一键反选"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(578, 457)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(75, 20)
        Me.Button26.TabIndex = 1
        Me.Button26.Text = "一键全选"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Location = New System.Drawing.Point(740, 461)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox61.TabIndex = 0
        Me.CheckBox61.Text = "禁用"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox21)
        Me.TabPage8.Controls.Add(Me.GroupBox22)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(814, 485)
        Me.TabPage8.TabIndex = 2
        Me.TabPage8.Text = "1数同步2、3同步及2生肖"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Button41)
        Me.GroupBox21.Controls.Add(Me.Button30)
        Me.GroupBox21.Controls.Add(Me.CheckBox62)
        Me.GroupBox21.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(793, 40)
        Me.GroupBox21.TabIndex = 32
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "整肖除二特码"
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(577, 15)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(75, 23)
        Me.Button41.TabIndex = 1
        Me.Button41.Text = "一键全选"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(658, 15)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(75, 23)
        Me.Button30.TabIndex = 2
        Me.Button30.Text = "一键反选"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Location = New System.Drawing.Point(739, 21)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox62.TabIndex = 0
        Me.CheckBox62.Text = "禁用"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Button50)
        Me.GroupBox22.Controls.Add(Me.Button49)
        Me.GroupBox22.Controls.Add(Me.CheckBox63)
        Me.GroupBox22.Location = New System.Drawing.Point(6, 46)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(793, 40)
        Me.GroupBox22.TabIndex = 33
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "2数同步组"
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(577, 16)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(75, 23)
        Me.Button50.TabIndex = 1
        Me.Button50.Text = "一键全选"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(658, 16)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(75, 23)
        Me.Button49.TabIndex = 2
        Me.Button49.Text = "一键反选"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'CheckBox63
        '
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Location = New System.Drawing.Point(739, 21)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox63.TabIndex = 0
        Me.CheckBox63.Text = "禁用"
        Me.CheckBox63.UseVisualStyleBackColor = True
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
        Me.GroupBox23.Text = "第二生肖"
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Location = New System.Drawing.Point(238, 21)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox70.TabIndex = 31
        Me.CheckBox70.Text = "启用生肖"
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"龙", "鼠", "牛", "虎", "兔", "马", "羊", "猴", "鸡", "狗", "猪", "鼠", "牛", "虎", "兔", "龙", "鸡", "狗", "猪", "鼠", "牛", "虎", "兔", "马", "羊", "猴", "鸡", "龙", "鸡", "狗", "蛇", "鼠", "牛", "虎", "兔", "马", "羊", "猴", "蛇", "龙", "鼠", "牛", "兔", "马", "羊", "猴", "狗", "猪", "鼠", "牛", "虎", "兔", "马", "羊", "猴", "鸡", "狗", "猪", "鼠", "牛", "虎", "兔", "马", "羊", "猴", "鸡", "狗", "猪", "鼠", "牛", "虎", "兔", "马", "羊", "猴", "鸡", "狗", "猪", "鼠", "牛", "虎", "兔", "马", "羊", "猴", "鸡", "狗", "猪", "鼠", "牛", "虎", "兔", "马", "羊", "猴", "鸡", "狗", "猪", "鼠", "牛", "虎"})
        Me.ComboBox9.Location = New System.Drawing.Point(149, 19)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox9.TabIndex = 30
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FormattingEnabled = True
    End Sub

End Class
