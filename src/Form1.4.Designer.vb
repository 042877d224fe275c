Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Label434
        '
        Me.Label434.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label434.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label434.Location = New System.Drawing.Point(9, 8)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(29, 12)
        Me.Label434.TabIndex = 0
        Me.Label434.Text = "数量:"
        '
        'Panel60
        '
        Me.Panel60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel60.Controls.Add(Me.CheckBox16)
        Me.Panel60.Controls.Add(Me.RadioButton13)
        Me.Panel60.Controls.Add(Me.RadioButton14)
        Me.Panel60.Controls.Add(Me.TextBox11)
        Me.Panel60.Controls.Add(Me.Label435)
        Me.Panel60.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel60.Location = New System.Drawing.Point(410, 297)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(388, 30)
        Me.Panel60.TabIndex = 63
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Checked = True
        Me.CheckBox16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox16.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox16.Location = New System.Drawing.Point(292, 7)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox16.TabIndex = 12
        Me.CheckBox16.Text = "求和"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Checked = True
        Me.RadioButton13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton13.Location = New System.Drawing.Point(234, 7)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton13.TabIndex = 11
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "含"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton14.Location = New System.Drawing.Point(191, 7)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton14.TabIndex = 10
        Me.RadioButton14.Text = "杀"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(103, 3)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(77, 21)
        Me.TextBox11.TabIndex = 1
        '
        'Label435
        '
        Me.Label435.AutoSize = True
        Me.Label435.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label435.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label435.Location = New System.Drawing.Point(9, 8)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(29, 12)
        Me.Label435.TabIndex = 0
        Me.Label435.Text = "数量:"
        '
        'Panel56
        '
        Me.Panel56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel56.Controls.Add(Me.CheckBox1)
        Me.Panel56.Controls.Add(Me.RadioButton5)
        Me.Panel56.Controls.Add(Me.RadioButton6)
        Me.Panel56.Controls.Add(Me.TextBox3)
        Me.Panel56.Controls.Add(Me.Label424)
        Me.Panel56.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel56.Location = New System.Drawing.Point(410, 417)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(388, 30)
        Me.Panel56.TabIndex = 59
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(292, 7)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox1.TabIndex = 12
        Me.CheckBox1.Text = "求和"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton5.Location = New System.Drawing.Point(234, 7)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton5.TabIndex = 11
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "含"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton6.Location = New System.Drawing.Point(191, 7)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton6.TabIndex = 10
        Me.RadioButton6.Text = "杀"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(103, 3)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(77, 21)
        Me.TextBox3.TabIndex = 1
        '
        'Label424
        '
        Me.Label424.AutoSize = True
        Me.Label424.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label424.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label424.Location = New System.Drawing.Point(9, 8)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(29, 12)
        Me.Label424.TabIndex = 0
        Me.Label424.Text = "数量:"
        '
        'Panel57
        '
        Me.Panel57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel57.Controls.Add(Me.CheckBox8)
        Me.Panel57.Controls.Add(Me.RadioButton7)
        Me.Panel57.Controls.Add(Me.RadioButton8)
        Me.Panel57.Controls.Add(Me.TextBox26)
        Me.Panel57.Controls.Add(Me.Label425)
        Me.Panel57.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel57.Location = New System.Drawing.Point(410, 387)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(388, 30)
        Me.Panel57.TabIndex = 60
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox8.Location = New System.Drawing.Point(292, 6)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox8.TabIndex = 12
        Me.CheckBox8.Text = "求和"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Checked = True
        Me.RadioButton7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton7.Location = New System.Drawing.Point(234, 6)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton7.TabIndex = 11
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "含"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton8.Location = New System.Drawing.Point(191, 6)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton8.TabIndex = 10
        Me.RadioButton8.Text = "杀"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox26.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(103, 3)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(77, 21)
        Me.TextBox26.TabIndex = 1
        '
        'Label425
        '
        Me.Label425.AutoSize = True
        Me.Label425.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label425.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label425.Location = New System.Drawing.Point(9, 8)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(29, 12)
        Me.Label425.TabIndex = 0
        Me.Label425.Text = "数量:"
        '
        'Panel58
        '
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel58.Controls.Add(Me.CheckBox9)
        Me.Panel58.Controls.Add(Me.RadioButton9)
        Me.Panel58.Controls.Add(Me.RadioButton10)
        Me.Panel58.Controls.Add(Me.TextBox27)
        Me.Panel58.Controls.Add(Me.Label426)
        Me.Panel58.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel58.Location = New System.Drawing.Point(410, 357)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(388, 30)
        Me.Panel58.TabIndex = 61
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox9.Location = New System.Drawing.Point(292, 7)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox9.TabIndex = 12
        Me.CheckBox9.Text = "求和"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Checked = True
        Me.RadioButton9.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton9.Location = New System.Drawing.Point(234, 7)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton9.TabIndex = 11
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "含"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton10.Location = New System.Drawing.Point(191, 7)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton10.TabIndex = 10
        Me.RadioButton10.Text = "杀"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox27.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(103, 3)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(77, 21)
        Me.TextBox27.TabIndex = 1
        '
        'Label426
        '
        Me.Label426.AutoSize = True
        Me.Label426.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label426.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label426.Location = New System.Drawing.Point(9, 8)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(29, 12)
        Me.Label426.TabIndex = 0
        Me.Label426.Text = "数量:"
        '
        'Panel跨度
        '
        Me.Panel跨度.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel跨度.Controls.Add(Me.CheckBox15)
        Me.Panel跨度.Controls.Add(Me.RadioButton17)
        Me.Panel跨度.Controls.Add(Me.RadioButton18)
        Me.Panel跨度.Controls.Add(Me.TextBox8)
        Me.Panel跨度.Controls.Add(Me.Label427)
        Me.Panel跨度.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel跨度.Location = New System.Drawing.Point(410, 477)
        Me.Panel跨度.Name = "Panel跨度"
        Me.Panel跨度.Size = New System.Drawing.Size(388, 30)
        Me.Panel跨度.TabIndex = 56
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Checked = True
        Me.CheckBox15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox15.Location = New System.Drawing.Point(292, 6)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox15.TabIndex = 12
        Me.CheckBox15.Text = "求和"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Checked = True
        Me.RadioButton17.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton17.Location = New System.Drawing.Point(234, 6)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton17.TabIndex = 11
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "含"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton18.Location = New System.Drawing.Point(191, 6)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton18.TabIndex = 10
        Me.RadioButton18.Text = "杀"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(103, 3)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(77, 21)
        Me.TextBox8.TabIndex = 1
        '
        'Label427
        '
        Me.Label427.AutoSize = True
        Me.Label427.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label427.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label427.Location = New System.Drawing.Point(9, 8)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(29, 12)
        Me.Label427.TabIndex = 0
        Me.Label427.Text = "数量:"
        '
        'Panel和尾
        '
        Me.Panel和尾.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel和尾.Controls.Add(Me.CheckBox14)
        Me.Panel和尾.Controls.Add(Me.RadioButton15)
        Me.Panel和尾.Controls.Add(Me.RadioButton16)
        Me.Panel和尾.Controls.Add(Me.TextBox9)
        Me.Panel和尾.Controls.Add(Me.Label432)
        Me.Panel和尾.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel和尾.Location = New System.Drawing.Point(410, 447)
        Me.Panel和尾.Name = "Panel和尾"
        Me.Panel和尾.Size = New System.Drawing.Size(388, 30)
        Me.Panel和尾.TabIndex = 57
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Checked = True
        Me.CheckBox14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox14.Location = New System.Drawing.Point(292, 7)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox14.TabIndex = 12
        Me.CheckBox14.Text = "求和"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Checked = True
        Me.RadioButton15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton15.Location = New System.Drawing.Point(234, 7)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton15.TabIndex = 11
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "含"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton16.Location = New System.Drawing.Point(191, 7)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton16.TabIndex = 10
        Me.RadioButton16.Text = "杀"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox9.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(103, 3)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(77, 21)
        Me.TextBox9.TabIndex = 1
        '
        'Label432
        '
        Me.Label432.AutoSize = True
        Me.Label432.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label432.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label432.Location = New System.Drawing.Point(9, 8)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(29, 12)
        Me.Label432.TabIndex = 0
        Me.Label432.Text = "数量:"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Button69)
        Me.GroupBox8.Controls.Add(Me.Button84)
        Me.GroupBox8.Controls.Add(Me.Button85)
        Me.GroupBox8.Controls.Add(Me.Label201)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown60)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown61)
        Me.GroupBox8.Controls.Add(Me.Label202)
        Me.GroupBox8.Controls.Add(Me.Button86)
        Me.GroupBox8.Controls.Add(Me.Button87)
        Me.GroupBox8.Controls.Add(Me.Button88)
        Me.GroupBox8.Controls.Add(Me.Button89)
        Me.GroupBox8.Controls.Add(Me.CheckBox5)
        Me.GroupBox8.Controls.Add(Me.CheckBox6)
        Me.GroupBox8.Controls.Add(Me.CheckBox7)
        Me.GroupBox8.Controls.Add(Me.ComboBox3)
        Me.GroupBox8.Controls.Add(Me.Label203)
        Me.GroupBox8.Controls.Add(Me.TextBox2)
        Me.GroupBox8.Controls.Add(Me.Label205)
        Me.GroupBox8.Controls.Add(Me.dgv多组不定位两码3)
        Me.GroupBox8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(16, 288)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(388, 218)
        Me.GroupBox8.TabIndex = 55
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "多组不定位两码"
        '
        'Button69
        '
        Me.Button69.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button69.Location = New System.Drawing.Point(312, 129)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(64, 20)
        Me.Button69.TabIndex = 94
        Me.Button69.Text = "生成号码"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Button84
        '
        Me.Button84.Location = New System.Drawing.Point(250, 187)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(41, 25)
        Me.Button84.TabIndex = 93
        Me.Button84.Text = "<"
        Me.Button84.UseVisualStyleBackColor = True
        '
        'Button85
        '
        Me.Button85.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button85.Location = New System.Drawing.Point(297, 187)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(65, 25)
        Me.Button85.TabIndex = 92
        Me.Button85.Text = "生成<"
        Me.Button85.UseVisualStyleBackColor = True
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label201.Location = New System.Drawing.Point(174, 193)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(11, 12)
        Me.Label201.TabIndex = 91
        Me.Label201.Text = "~"
        '
        'NumericUpDown60
        '
        Me.NumericUpDown60.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown60.Location = New System.Drawing.Point(185, 189)
        Me.NumericUpDown60.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown60.Name = "NumericUpDown60"
        Me.NumericUpDown60.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown60.TabIndex = 90
        '
        'NumericUpDown61
        '
        Me.NumericUpDown61.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown61.Location = New System.Drawing.Point(131, 189)
        Me.NumericUpDown61.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown61.Name = "NumericUpDown61"
        Me.NumericUpDown61.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown61.TabIndex = 89
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label202.Location = New System.Drawing.Point(102, 193)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(29, 12)
        Me.Label202.TabIndex = 88
        Me.Label202.Text = "求和"
        '
        'Button86
        '
        Me.Button86.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button86.Location = New System.Drawing.Point(312, 109)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(50, 20)
        Me.Button86.TabIndex = 63
        Me.Button86.Text = "置空"
        Me.Button86.UseVisualStyleBackColor = True
        '
        'Button87
        '
        Me.Button87.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button87.Location = New System.Drawing.Point(312, 89)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(50, 20)
        Me.Button87.TabIndex = 62
        Me.Button87.Text = "复式"
        Me.Button87.UseVisualStyleBackColor = True
        '
        'Button88
        '
        Me.Button88.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button88.Location = New System.Drawing.Point(312, 69)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(50, 20)
        Me.Button88.TabIndex = 61
        Me.Button88.Text = "<投注"
        Me.Button88.UseVisualStyleBackColor = True
        '
        'Button89
        '
        Me.Button89.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button89.Location = New System.Drawing.Point(312, 49)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(50, 20)
        Me.Button89.TabIndex = 60
        Me.Button89.Text = "导入>>"
        Me.Button89.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(275, 25)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox5.TabIndex = 49
        Me.CheckBox5.Text = "不重"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(6, 191)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox6.TabIndex = 48
        Me.CheckBox6.Text = "默认"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(54, 191)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox7.TabIndex = 47
        Me.CheckBox7.Text = "求和"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"选择", "ID号尾", "ID号", "连码", "胆码组", "多胆码组", "长度范围", "和值范围", "交集排除", "差集排除", "中位码", "自选不中", "组选4", "组选8"})
        Me.ComboBox3.Location = New System.Drawing.Point(185, 23)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(90, 20)
        Me.ComboBox3.TabIndex = 42
        Me.ComboBox3.Tag = "M"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label203.Location = New System.Drawing.Point(168, 27)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(17, 12)
        Me.Label203.TabIndex = 41
        Me.Label203.Text = "的"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox2.Location = New System.Drawing.Point(71, 23)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(97, 21)
        Me.TextBox2.TabIndex = 28
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(6, 27)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(65, 12)
        Me.Label205.TabIndex = 27
        Me.Label205.Text = "多组不定位"
        '
        'dgv多组不定位两码3
        '
        Me.dgv多组不定位两码3.AllowUserToAddRows = False
        Me.dgv多组不定位两码3.AllowUserToDeleteRows = False
        Me.dgv多组不定位两码3.AllowUserToResizeColumns = False
        Me.dgv多组不定位两码3.AllowUserToResizeRows = False
        Me.dgv多组不定位两码3.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组不定位两码3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv多组不定位两码3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组不定位两码3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewCheckBoxColumn9})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组不定位两码3.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv多组不定位两码3.EnableHeadersVisualStyles = False
        Me.dgv多组不定位两码3.Location = New System.Drawing.Point(6, 47)
        Me.dgv多组不定位两码3.Name = "dgv多组不定位两码3"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组不定位两码3.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv多组不定位两码3.RowHeadersVisible = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组不定位两码3.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgv多组不定位两码3.RowTemplate.Height = 18
        Me.dgv多组不定位两码3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组不定位两码3.Size = New System.Drawing.Size(300, 134)
        Me.dgv多组不定位两码3.TabIndex = 11
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn23.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn23.HeaderText = "多组不定位"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn24.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn24.HeaderText = "数量"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn24.Width = 60
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn9.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn9.HeaderText = "求和"
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        Me.DataGridViewCheckBoxColumn9.Width = 40
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button39)
        Me.GroupBox1.Controls.Add(Me.Button40)
        Me.GroupBox1.Controls.Add(Me.Button45)
        Me.GroupBox1.Controls.Add(Me.Label196)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown36)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown37)
        Me.GroupBox1.Controls.Add(Me.Label198)
        Me.GroupBox1.Controls.Add(Me.Button51)
        Me.GroupBox1.Controls.Add(Me.Button55)
        Me.GroupBox1.Controls.Add(Me.Button67)
        Me.GroupBox1.Controls.Add(Me.Button68)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.Label199)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label200)
        Me.GroupBox1.Controls.Add(Me.dgv多组不定位两码2)
    End Sub

End Class
