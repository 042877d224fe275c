Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox1.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(410, 64)
        Me.GroupBox1.Name = StringResources.StringTable.GetString(3070)
        Me.GroupBox1.Size = New System.Drawing.Size(388, 218)
        Me.GroupBox1.TabIndex = 54
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = StringResources.StringTable.GetString(2188)
        Me.Button39.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button39.Location = New System.Drawing.Point(312, 129)
        Me.Button39.Name = StringResources.StringTable.GetString(3092)
        Me.Button39.Size = New System.Drawing.Size(64, 20)
        Me.Button39.TabIndex = 94
        Me.Button39.Text = StringResources.StringTable.GetString(2256)
        Me.Button39.UseVisualStyleBackColor = True
        Me.Button40.Location = New System.Drawing.Point(261, 187)
        Me.Button40.Name = StringResources.StringTable.GetString(3112)
        Me.Button40.Size = New System.Drawing.Size(41, 25)
        Me.Button40.TabIndex = 93
        Me.Button40.Text = StringResources.StringTable.GetString(2288)
        Me.Button40.UseVisualStyleBackColor = True
        Me.Button45.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button45.Location = New System.Drawing.Point(308, 187)
        Me.Button45.Name = StringResources.StringTable.GetString(3132)
        Me.Button45.Size = New System.Drawing.Size(65, 25)
        Me.Button45.TabIndex = 92
        Me.Button45.Text = StringResources.StringTable.GetString(2316)
        Me.Button45.UseVisualStyleBackColor = True
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label196.Location = New System.Drawing.Point(185, 193)
        Me.Label196.Name = StringResources.StringTable.GetString(3152)
        Me.Label196.Size = New System.Drawing.Size(11, 12)
        Me.Label196.TabIndex = 91
        Me.Label196.Text = StringResources.StringTable.GetString(2348)
        Me.NumericUpDown36.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown36.Location = New System.Drawing.Point(196, 189)
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown36.Name = StringResources.StringTable.GetString(3172)
        Me.NumericUpDown36.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown36.TabIndex = 90
        Me.NumericUpDown37.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown37.Location = New System.Drawing.Point(142, 189)
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown37.Name = StringResources.StringTable.GetString(3206)
        Me.NumericUpDown37.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown37.TabIndex = 89
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label198.Location = New System.Drawing.Point(113, 193)
        Me.Label198.Name = StringResources.StringTable.GetString(3240)
        Me.Label198.Size = New System.Drawing.Size(29, 12)
        Me.Label198.TabIndex = 88
        Me.Label198.Text = StringResources.StringTable.GetString(1146)
        Me.Button51.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button51.Location = New System.Drawing.Point(312, 109)
        Me.Button51.Name = StringResources.StringTable.GetString(3260)
        Me.Button51.Size = New System.Drawing.Size(50, 20)
        Me.Button51.TabIndex = 63
        Me.Button51.Text = StringResources.StringTable.GetString(2462)
        Me.Button51.UseVisualStyleBackColor = True
        Me.Button55.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button55.Location = New System.Drawing.Point(312, 89)
        Me.Button55.Name = StringResources.StringTable.GetString(3280)
        Me.Button55.Size = New System.Drawing.Size(50, 20)
        Me.Button55.TabIndex = 62
        Me.Button55.Text = StringResources.StringTable.GetString(2490)
        Me.Button55.UseVisualStyleBackColor = True
        Me.Button67.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button67.Location = New System.Drawing.Point(312, 69)
        Me.Button67.Name = StringResources.StringTable.GetString(3300)
        Me.Button67.Size = New System.Drawing.Size(50, 20)
        Me.Button67.TabIndex = 61
        Me.Button67.Text = StringResources.StringTable.GetString(2518)
        Me.Button67.UseVisualStyleBackColor = True
        Me.Button68.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button68.Location = New System.Drawing.Point(312, 49)
        Me.Button68.Name = StringResources.StringTable.GetString(3320)
        Me.Button68.Size = New System.Drawing.Size(50, 20)
        Me.Button68.TabIndex = 60
        Me.Button68.Text = StringResources.StringTable.GetString(2546)
        Me.Button68.UseVisualStyleBackColor = True
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(275, 25)
        Me.CheckBox2.Name = StringResources.StringTable.GetString(3340)
        Me.CheckBox2.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox2.TabIndex = 49
        Me.CheckBox2.Text = StringResources.StringTable.GetString(2576)
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(17, 191)
        Me.CheckBox3.Name = StringResources.StringTable.GetString(3362)
        Me.CheckBox3.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox3.TabIndex = 48
        Me.CheckBox3.Text = StringResources.StringTable.GetString(2606)
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(65, 191)
        Me.CheckBox4.Name = StringResources.StringTable.GetString(3384)
        Me.CheckBox4.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox4.TabIndex = 47
        Me.CheckBox4.Text = StringResources.StringTable.GetString(1146)
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {StringResources.StringTable.GetString(2636), StringResources.StringTable.GetString(2642), StringResources.StringTable.GetString(2648), StringResources.StringTable.GetString(2654), StringResources.StringTable.GetString(2660), StringResources.StringTable.GetString(2668), StringResources.StringTable.GetString(2676), StringResources.StringTable.GetString(2684), StringResources.StringTable.GetString(2692), StringResources.StringTable.GetString(2700), StringResources.StringTable.GetString(2708), StringResources.StringTable.GetString(2718), StringResources.StringTable.GetString(2728), StringResources.StringTable.GetString(2738)})
        Me.ComboBox2.Location = New System.Drawing.Point(185, 23)
        Me.ComboBox2.Name = StringResources.StringTable.GetString(3406)
        Me.ComboBox2.Size = New System.Drawing.Size(90, 20)
        Me.ComboBox2.TabIndex = 42
        Me.ComboBox2.Tag = StringResources.StringTable.GetString(2770)
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label199.Location = New System.Drawing.Point(168, 27)
        Me.Label199.Name = StringResources.StringTable.GetString(3428)
        Me.Label199.Size = New System.Drawing.Size(17, 12)
        Me.Label199.TabIndex = 41
        Me.Label199.Text = StringResources.StringTable.GetString(2798)
        Me.TextBox1.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox1.Location = New System.Drawing.Point(71, 23)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = StringResources.StringTable.GetString(3448)
        Me.TextBox1.Size = New System.Drawing.Size(97, 21)
        Me.TextBox1.TabIndex = 28
        Me.Label200.AutoSize = True
        Me.Label200.Location = New System.Drawing.Point(6, 27)
        Me.Label200.Name = StringResources.StringTable.GetString(3468)
        Me.Label200.Size = New System.Drawing.Size(65, 12)
        Me.Label200.TabIndex = 27
        Me.Label200.Text = StringResources.StringTable.GetString(2844)
        Me.dgv多组不定位两码2.AllowUserToAddRows = False
        Me.dgv多组不定位两码2.AllowUserToDeleteRows = False
        Me.dgv多组不定位两码2.AllowUserToResizeColumns = False
        Me.dgv多组不定位两码2.AllowUserToResizeRows = False
        Me.dgv多组不定位两码2.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle41.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组不定位两码2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle41
        Me.dgv多组不定位两码2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组不定位两码2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewCheckBoxColumn8})
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle42.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组不定位两码2.DefaultCellStyle = DataGridViewCellStyle42
        Me.dgv多组不定位两码2.EnableHeadersVisualStyles = False
        Me.dgv多组不定位两码2.Location = New System.Drawing.Point(6, 47)
        Me.dgv多组不定位两码2.Name = StringResources.StringTable.GetString(3488)
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle43.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle43.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组不定位两码2.RowHeadersDefaultCellStyle = DataGridViewCellStyle43
        Me.dgv多组不定位两码2.RowHeadersVisible = False
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组不定位两码2.RowsDefaultCellStyle = DataGridViewCellStyle44
        Me.dgv多组不定位两码2.RowTemplate.Height = 18
        Me.dgv多组不定位两码2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组不定位两码2.Size = New System.Drawing.Size(300, 135)
        Me.dgv多组不定位两码2.TabIndex = 11
        Me.DataGridViewTextBoxColumn21.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn21.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn21.HeaderText = StringResources.StringTable.GetString(2844)
        Me.DataGridViewTextBoxColumn21.Name = StringResources.StringTable.GetString(3514)
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn22.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn22.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn22.HeaderText = StringResources.StringTable.GetString(2942)
        Me.DataGridViewTextBoxColumn22.Name = StringResources.StringTable.GetString(3572)
        Me.DataGridViewTextBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn22.Width = 60
        Me.DataGridViewCheckBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn8.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn8.HeaderText = StringResources.StringTable.GetString(1146)
        Me.DataGridViewCheckBoxColumn8.Name = StringResources.StringTable.GetString(3630)
        Me.DataGridViewCheckBoxColumn8.Width = 40
        Me.GroupBox52.Controls.Add(Me.Button419)
        Me.GroupBox52.Controls.Add(Me.Button179)
        Me.GroupBox52.Controls.Add(Me.Button66)
        Me.GroupBox52.Controls.Add(Me.Label115)
        Me.GroupBox52.Controls.Add(Me.NumericUpDown68)
        Me.GroupBox52.Controls.Add(Me.NumericUpDown69)
        Me.GroupBox52.Controls.Add(Me.Label116)
        Me.GroupBox52.Controls.Add(Me.Button162)
        Me.GroupBox52.Controls.Add(Me.Button163)
        Me.GroupBox52.Controls.Add(Me.Button164)
        Me.GroupBox52.Controls.Add(Me.Button165)
        Me.GroupBox52.Controls.Add(Me.CheckBox117)
        Me.GroupBox52.Controls.Add(Me.CheckBox118)
        Me.GroupBox52.Controls.Add(Me.CheckBox119)
        Me.GroupBox52.Controls.Add(Me.ComboBox55)
        Me.GroupBox52.Controls.Add(Me.Label218)
        Me.GroupBox52.Controls.Add(Me.TextBox105)
        Me.GroupBox52.Controls.Add(Me.Label220)
        Me.GroupBox52.Controls.Add(Me.dgv多组不定位两码1)
        Me.GroupBox52.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox52.Location = New System.Drawing.Point(16, 64)
        Me.GroupBox52.Name = StringResources.StringTable.GetString(3688)
        Me.GroupBox52.Size = New System.Drawing.Size(388, 218)
        Me.GroupBox52.TabIndex = 49
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = StringResources.StringTable.GetString(2188)
        Me.Button419.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button419.Location = New System.Drawing.Point(312, 129)
        Me.Button419.Name = StringResources.StringTable.GetString(3712)
        Me.Button419.Size = New System.Drawing.Size(64, 20)
        Me.Button419.TabIndex = 94
        Me.Button419.Text = StringResources.StringTable.GetString(2256)
        Me.Button419.UseVisualStyleBackColor = True
        Me.Button179.Location = New System.Drawing.Point(250, 187)
        Me.Button179.Name = StringResources.StringTable.GetString(3734)
        Me.Button179.Size = New System.Drawing.Size(41, 25)
        Me.Button179.TabIndex = 93
        Me.Button179.Text = StringResources.StringTable.GetString(2288)
        Me.Button179.UseVisualStyleBackColor = True
        Me.Button66.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button66.Location = New System.Drawing.Point(297, 187)
        Me.Button66.Name = StringResources.StringTable.GetString(3756)
        Me.Button66.Size = New System.Drawing.Size(65, 25)
        Me.Button66.TabIndex = 92
        Me.Button66.Text = StringResources.StringTable.GetString(2316)
        Me.Button66.UseVisualStyleBackColor = True
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label115.Location = New System.Drawing.Point(174, 193)
        Me.Label115.Name = StringResources.StringTable.GetString(3776)
        Me.Label115.Size = New System.Drawing.Size(11, 12)
        Me.Label115.TabIndex = 91
        Me.Label115.Text = StringResources.StringTable.GetString(2348)
        Me.NumericUpDown68.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown68.Location = New System.Drawing.Point(185, 189)
        Me.NumericUpDown68.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown68.Name = StringResources.StringTable.GetString(3796)
        Me.NumericUpDown68.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown68.TabIndex = 90
        Me.NumericUpDown69.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown69.Location = New System.Drawing.Point(131, 189)
        Me.NumericUpDown69.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown69.Name = StringResources.StringTable.GetString(3830)
        Me.NumericUpDown69.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown69.TabIndex = 89
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label116.Location = New System.Drawing.Point(102, 193)
        Me.Label116.Name = StringResources.StringTable.GetString(3864)
        Me.Label116.Size = New System.Drawing.Size(29, 12)
        Me.Label116.TabIndex = 88
        Me.Label116.Text = StringResources.StringTable.GetString(1146)
        Me.Button162.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button162.Location = New System.Drawing.Point(312, 109)
        Me.Button162.Name = StringResources.StringTable.GetString(3884)
        Me.Button162.Size = New System.Drawing.Size(50, 20)
        Me.Button162.TabIndex = 63
        Me.Button162.Text = StringResources.StringTable.GetString(2462)
        Me.Button162.UseVisualStyleBackColor = True
        Me.Button163.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button163.Location = New System.Drawing.Point(312, 89)
        Me.Button163.Name = StringResources.StringTable.GetString(3906)
        Me.Button163.Size = New System.Drawing.Size(50, 20)
        Me.Button163.TabIndex = 62
        Me.Button163.Text = StringResources.StringTable.GetString(2490)
        Me.Button163.UseVisualStyleBackColor = True
        Me.Button164.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button164.Location = New System.Drawing.Point(312, 69)
        Me.Button164.Name = StringResources.StringTable.GetString(3928)
        Me.Button164.Size = New System.Drawing.Size(50, 20)
        Me.Button164.TabIndex = 61
        Me.Button164.Text = StringResources.StringTable.GetString(2518)
        Me.Button164.UseVisualStyleBackColor = True
        Me.Button165.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button165.Location = New System.Drawing.Point(312, 49)
        Me.Button165.Name = StringResources.StringTable.GetString(3950)
        Me.Button165.Size = New System.Drawing.Size(50, 20)
        Me.Button165.TabIndex = 60
        Me.Button165.Text = StringResources.StringTable.GetString(2546)
        Me.Button165.UseVisualStyleBackColor = True
        Me.CheckBox117.AutoSize = True
        Me.CheckBox117.Location = New System.Drawing.Point(275, 25)
        Me.CheckBox117.Name = StringResources.StringTable.GetString(3972)
        Me.CheckBox117.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox117.TabIndex = 49
        Me.CheckBox117.Text = StringResources.StringTable.GetString(2576)
        Me.CheckBox117.UseVisualStyleBackColor = True
        Me.CheckBox118.AutoSize = True
        Me.CheckBox118.Location = New System.Drawing.Point(6, 191)
        Me.CheckBox118.Name = StringResources.StringTable.GetString(3998)
        Me.CheckBox118.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox118.TabIndex = 48
        Me.CheckBox118.Text = StringResources.StringTable.GetString(2606)
        Me.CheckBox118.UseVisualStyleBackColor = True
        Me.CheckBox119.AutoSize = True
        Me.CheckBox119.Location = New System.Drawing.Point(54, 191)
        Me.CheckBox119.Name = StringResources.StringTable.GetString(4024)
        Me.CheckBox119.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox119.TabIndex = 47
        Me.CheckBox119.Text = StringResources.StringTable.GetString(1146)
        Me.CheckBox119.UseVisualStyleBackColor = True
        Me.ComboBox55.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox55.FormattingEnabled = True
        Me.ComboBox55.Items.AddRange(New Object() {StringResources.StringTable.GetString(2636), StringResources.StringTable.GetString(2642), StringResources.StringTable.GetString(2648), StringResources.StringTable.GetString(2654), StringResources.StringTable.GetString(2660), StringResources.StringTable.GetString(2668), StringResources.StringTable.GetString(2676), StringResources.StringTable.GetString(2684), StringResources.StringTable.GetString(2692), StringResources.StringTable.GetString(2700), StringResources.StringTable.GetString(2708), StringResources.StringTable.GetString(2718), StringResources.StringTable.GetString(2728), StringResources.StringTable.GetString(2738)})
        Me.ComboBox55.Location = New System.Drawing.Point(185, 23)
        Me.ComboBox55.Name = StringResources.StringTable.GetString(4050)
        Me.ComboBox55.Size = New System.Drawing.Size(90, 20)
        Me.ComboBox55.TabIndex = 42
        Me.ComboBox55.Tag = StringResources.StringTable.GetString(2770)
        Me.Label218.AutoSize = True
        Me.Label218.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label218.Location = New System.Drawing.Point(168, 27)
        Me.Label218.Name = StringResources.StringTable.GetString(4074)
        Me.Label218.Size = New System.Drawing.Size(17, 12)
        Me.Label218.TabIndex = 41
        Me.Label218.Text = StringResources.StringTable.GetString(2798)
        Me.TextBox105.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox105.Location = New System.Drawing.Point(71, 23)
        Me.TextBox105.Multiline = True
        Me.TextBox105.Name = StringResources.StringTable.GetString(4094)
        Me.TextBox105.Size = New System.Drawing.Size(97, 21)
        Me.TextBox105.TabIndex = 28
        Me.Label220.AutoSize = True
        Me.Label220.Location = New System.Drawing.Point(6, 27)
        Me.Label220.Name = StringResources.StringTable.GetString(4118)
        Me.Label220.Size = New System.Drawing.Size(65, 12)
        Me.Label220.TabIndex = 27
        Me.Label220.Text = StringResources.StringTable.GetString(2844)
        Me.dgv多组不定位两码1.AllowUserToAddRows = False
        Me.dgv多组不定位两码1.AllowUserToDeleteRows = False
        Me.dgv多组不定位两码1.AllowUserToResizeColumns = False
        Me.dgv多组不定位两码1.AllowUserToResizeRows = False
        Me.dgv多组不定位两码1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle45.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组不定位两码1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle45
        Me.dgv多组不定位两码1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组不定位两码1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn16, Me.DataGridViewCheckBoxColumn18})
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle46.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle46.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle46.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle46.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组不定位两码1.DefaultCellStyle = DataGridViewCellStyle46
        Me.dgv多组不定位两码1.EnableHeadersVisualStyles = False
        Me.dgv多组不定位两码1.Location = New System.Drawing.Point(6, 47)
        Me.dgv多组不定位两码1.Name = StringResources.StringTable.GetString(4138)
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle47.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle47.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle47.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组不定位两码1.RowHeadersDefaultCellStyle = DataGridViewCellStyle47
        Me.dgv多组不定位两码1.RowHeadersVisible = False
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组不定位两码1.RowsDefaultCellStyle = DataGridViewCellStyle48
        Me.dgv多组不定位两码1.RowTemplate.Height = 18
        Me.dgv多组不定位两码1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组不定位两码1.Size = New System.Drawing.Size(300, 134)
        Me.dgv多组不定位两码1.TabIndex = 11
        Me.DataGridViewTextBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn13.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn13.HeaderText = StringResources.StringTable.GetString(2844)
        Me.DataGridViewTextBoxColumn13.Name = StringResources.StringTable.GetString(4164)
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn16.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn16.HeaderText = StringResources.StringTable.GetString(2942)
        Me.DataGridViewTextBoxColumn16.Name = StringResources.StringTable.GetString(4222)
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn16.Width = 60
        Me.DataGridViewCheckBoxColumn18.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn18.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn18.HeaderText = StringResources.StringTable.GetString(1146)
        Me.DataGridViewCheckBoxColumn18.Name = StringResources.StringTable.GetString(4280)
        Me.DataGridViewCheckBoxColumn18.Width = 40
        Me.GroupBox13.Controls.Add(Me.CheckBox69)
        Me.GroupBox13.Controls.Add(Me.ComboBox7)
        Me.GroupBox13.Controls.Add(Me.ComboBox8)
        Me.GroupBox13.Controls.Add(Me.Button46)
        Me.GroupBox13.Controls.Add(Me.RadioButton91)
        Me.GroupBox13.Controls.Add(Me.RadioButton92)
        Me.GroupBox13.Controls.Add(Me.Label25)
        Me.GroupBox13.Controls.Add(Me.Label37)
        Me.GroupBox13.Location = New System.Drawing.Point(16, 6)
        Me.GroupBox13.Name = StringResources.StringTable.GetString(4340)
        Me.GroupBox13.Size = New System.Drawing.Size(778, 50)
        Me.GroupBox13.TabIndex = 53
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = StringResources.StringTable.GetString(4364)
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Location = New System.Drawing.Point(238, 21)
        Me.CheckBox69.Name = StringResources.StringTable.GetString(4378)
        Me.CheckBox69.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox69.TabIndex = 31
        Me.CheckBox69.Text = StringResources.StringTable.GetString(4402)
        Me.CheckBox69.UseVisualStyleBackColor = True
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {StringResources.StringTable.GetString(2636), StringResources.StringTable.GetString(2642), StringResources.StringTable.GetString(2648), StringResources.StringTable.GetString(2654), StringResources.StringTable.GetString(4414), StringResources.StringTable.GetString(4420), StringResources.StringTable.GetString(4426), StringResources.StringTable.GetString(4432), StringResources.StringTable.GetString(4438), StringResources.StringTable.GetString(4444),
            StringResources.StringTable.GetString(4450), StringResources.StringTable.GetString(4458), StringResources.StringTable.GetString(2684), StringResources.StringTable.GetString(2692), StringResources.StringTable.GetString(4466), StringResources.StringTable.GetString(4474), StringResources.StringTable.GetString(4482), StringResources.StringTable.GetString(4490), StringResources.StringTable.GetString(4498), StringResources.StringTable.GetString(4506),
            StringResources.StringTable.GetString(4514), StringResources.StringTable.GetString(4522), StringResources.StringTable.GetString(4530), StringResources.StringTable.GetString(2700), StringResources.StringTable.GetString(4538), StringResources.StringTable.GetString(4546), StringResources.StringTable.GetString(4554), StringResources.StringTable.GetString(4562), StringResources.StringTable.GetString(4570), StringResources.StringTable.GetString(4578),
            StringResources.StringTable.GetString(4586), StringResources.StringTable.GetString(4594), StringResources.StringTable.GetString(4602), StringResources.StringTable.GetString(4610), StringResources.StringTable.GetString(4618), StringResources.StringTable.GetString(4626), StringResources.StringTable.GetString(4634), StringResources.StringTable.GetString(4642), StringResources.StringTable.GetString(4650), StringResources.StringTable.GetString(4658),
            StringResources.StringTable.GetString(4666), StringResources.StringTable.GetString(4674), StringResources.StringTable.GetString(4682), StringResources.StringTable.GetString(4690), StringResources.StringTable.GetString(4698), StringResources.StringTable.GetString(4706), StringResources.StringTable.GetString(4714), StringResources.StringTable.GetString(4722), StringResources.StringTable.GetString(4730), StringResources.StringTable.GetString(4738),
            StringResources.StringTable.GetString(4746), StringResources.StringTable.GetString(4754), StringResources.StringTable.GetString(4762), StringResources.StringTable.GetString(4770), StringResources.StringTable.GetString(4778), StringResources.StringTable.GetString(4786), StringResources.StringTable.GetString(4794), StringResources.StringTable.GetString(4802), StringResources.StringTable.GetString(4810), StringResources.StringTable.GetString(4818),
            StringResources.StringTable.GetString(4826), StringResources.StringTable.GetString(4834), StringResources.StringTable.GetString(4842), StringResources.StringTable.GetString(4850), StringResources.StringTable.GetString(4858), StringResources.StringTable.GetString(4866), StringResources.StringTable.GetString(4874), StringResources.StringTable.GetString(4882), StringResources.StringTable.GetString(4890), StringResources.StringTable.GetString(4898),
            StringResources.StringTable.GetString(4906), StringResources.StringTable.GetString(4914), StringResources.StringTable.GetString(4922), StringResources.StringTable.GetString(4930), StringResources.StringTable.GetString(4938), StringResources.StringTable.GetString(4946), StringResources.StringTable.GetString(4954), StringResources.StringTable.GetString(4962), StringResources.StringTable.GetString(4970), StringResources.StringTable.GetString(4978),
            StringResources.StringTable.GetString(4986), StringResources.StringTable.GetString(4994), StringResources.StringTable.GetString(5002), StringResources.StringTable.GetString(5010), StringResources.StringTable.GetString(5018), StringResources.StringTable.GetString(5026), StringResources.StringTable.GetString(5034), StringResources.StringTable.GetString(5042), StringResources.StringTable.GetString(5050), StringResources.StringTable.GetString(5058),
            StringResources.StringTable.GetString(5066), StringResources.StringTable.GetString(5074), StringResources.StringTable.GetString(5082), StringResources.StringTable.GetString(5090), StringResources.StringTable.GetString(5098), StringResources.StringTable.GetString(5106), StringResources.StringTable.GetString(5114), StringResources.StringTable.GetString(5122), StringResources.StringTable.GetString(5130), StringResources.StringTable.GetString(5138),
            StringResources.StringTable.GetString(5146)})
        Me.ComboBox7.Location = New System.Drawing.Point(149, 19)
        Me.ComboBox7.Name = StringResources.StringTable.GetString(5156)
        Me.ComboBox7.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox7.TabIndex = 30
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.FormattingEnabled = True
    End Sub

End Class
