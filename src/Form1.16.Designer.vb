Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'dgv多组定位复式匹配1
        '
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle58.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle58.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle58.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle58.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组定位复式匹配1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle58
        Me.dgv多组定位复式匹配1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组定位复式匹配1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewCheckBoxColumn6})
        Me.dgv多组定位复式匹配1.EnableHeadersVisualStyles = False
        Me.dgv多组定位复式匹配1.Location = New System.Drawing.Point(6, 63)
        Me.dgv多组定位复式匹配1.Name = "dgv多组定位复式匹配1"
        Me.dgv多组定位复式匹配1.RowHeadersVisible = False
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle59.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组定位复式匹配1.RowsDefaultCellStyle = DataGridViewCellStyle59
        Me.dgv多组定位复式匹配1.RowTemplate.Height = 18
        Me.dgv多组定位复式匹配1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组定位复式匹配1.Size = New System.Drawing.Size(708, 125)
        Me.dgv多组定位复式匹配1.TabIndex = 11
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn14.HeaderText = "内容"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn15.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn15.HeaderText = "赔率"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn15.Width = 59
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn6.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn6.HeaderText = "全部"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        Me.DataGridViewCheckBoxColumn6.Width = 35
        '
        'Button103
        '
        Me.Button103.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button103.Location = New System.Drawing.Point(720, 103)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(50, 20)
        Me.Button103.TabIndex = 3
        Me.Button103.Text = "取反"
        Me.Button103.UseVisualStyleBackColor = True
        '
        'Button104
        '
        Me.Button104.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button104.Location = New System.Drawing.Point(720, 83)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(50, 20)
        Me.Button104.TabIndex = 2
        Me.Button104.Text = "全消"
        Me.Button104.UseVisualStyleBackColor = True
        '
        'Button105
        '
        Me.Button105.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button105.Location = New System.Drawing.Point(720, 63)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(50, 20)
        Me.Button105.TabIndex = 1
        Me.Button105.Text = "全选"
        Me.Button105.UseVisualStyleBackColor = True
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.TextBox6)
        Me.GroupBox33.Controls.Add(Me.Label430)
        Me.GroupBox33.Controls.Add(Me.TextBox7)
        Me.GroupBox33.Controls.Add(Me.Label431)
        Me.GroupBox33.Controls.Add(Me.Button434)
        Me.GroupBox33.Controls.Add(Me.Button193)
        Me.GroupBox33.Controls.Add(Me.Button171)
        Me.GroupBox33.Controls.Add(Me.CheckBox36)
        Me.GroupBox33.Controls.Add(Me.CheckBox37)
        Me.GroupBox33.Controls.Add(Me.Label104)
        Me.GroupBox33.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox33.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox33.Controls.Add(Me.Label150)
        Me.GroupBox33.Controls.Add(Me.ComboBox18)
        Me.GroupBox33.Controls.Add(Me.TextBox79)
        Me.GroupBox33.Controls.Add(Me.Label74)
        Me.GroupBox33.Controls.Add(Me.TextBox80)
        Me.GroupBox33.Controls.Add(Me.Label80)
        Me.GroupBox33.Controls.Add(Me.Label102)
        Me.GroupBox33.Controls.Add(Me.TextBox81)
        Me.GroupBox33.Controls.Add(Me.Label103)
        Me.GroupBox33.Controls.Add(Me.Button106)
        Me.GroupBox33.Controls.Add(Me.dgv多组定位复式匹配2)
        Me.GroupBox33.Controls.Add(Me.Button107)
        Me.GroupBox33.Controls.Add(Me.Button108)
        Me.GroupBox33.Controls.Add(Me.Button109)
        Me.GroupBox33.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox33.Location = New System.Drawing.Point(3, 236)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(795, 225)
        Me.GroupBox33.TabIndex = 50
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "多组定位复式匹配"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox6.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(166, 30)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(68, 21)
        Me.TextBox6.TabIndex = 101
        '
        'Label430
        '
        Me.Label430.AutoSize = True
        Me.Label430.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label430.Location = New System.Drawing.Point(149, 34)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(17, 12)
        Me.Label430.TabIndex = 103
        Me.Label430.Text = "至"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox7.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(81, 30)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(68, 21)
        Me.TextBox7.TabIndex = 100
        '
        'Label431
        '
        Me.Label431.AutoSize = True
        Me.Label431.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label431.Location = New System.Drawing.Point(64, 34)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(17, 12)
        Me.Label431.TabIndex = 102
        Me.Label431.Text = "从"
        '
        'Button434
        '
        Me.Button434.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button434.Location = New System.Drawing.Point(720, 143)
        Me.Button434.Name = "Button434"
        Me.Button434.Size = New System.Drawing.Size(64, 20)
        Me.Button434.TabIndex = 95
        Me.Button434.Text = "更新奖期"
        Me.Button434.UseVisualStyleBackColor = True
        '
        'Button193
        '
        Me.Button193.Location = New System.Drawing.Point(673, 192)
        Me.Button193.Name = "Button193"
        Me.Button193.Size = New System.Drawing.Size(41, 25)
        Me.Button193.TabIndex = 94
        Me.Button193.Text = "清空"
        Me.Button193.UseVisualStyleBackColor = True
        '
        'Button171
        '
        Me.Button171.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button171.Location = New System.Drawing.Point(720, 192)
        Me.Button171.Name = "Button171"
        Me.Button171.Size = New System.Drawing.Size(65, 25)
        Me.Button171.TabIndex = 93
        Me.Button171.Text = "提交计划"
        Me.Button171.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(6, 194)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox36.TabIndex = 60
        Me.CheckBox36.Text = "按位"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Location = New System.Drawing.Point(54, 194)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox37.TabIndex = 59
        Me.CheckBox37.Text = "全部"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label104.Location = New System.Drawing.Point(180, 196)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(11, 12)
        Me.Label104.TabIndex = 58
        Me.Label104.Text = "~"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown3.Location = New System.Drawing.Point(191, 192)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown3.TabIndex = 57
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown4.Location = New System.Drawing.Point(137, 192)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown4.TabIndex = 56
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label150.Location = New System.Drawing.Point(108, 196)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(29, 12)
        Me.Label150.TabIndex = 55
        Me.Label150.Text = "全部"
        '
        'ComboBox18
        '
        Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"单位", "单位总和", "十位", "百位", "千位", "万位", "单双", "大小", "质合", "奇偶", "012路", "组选六", "组选三", "和对该玩法有效的号码"})
        Me.ComboBox18.Location = New System.Drawing.Point(537, 30)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(60, 20)
        Me.ComboBox18.TabIndex = 40
        Me.ComboBox18.Tag = "I"
        '
        'TextBox79
        '
        Me.TextBox79.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox79.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox79.Location = New System.Drawing.Point(421, 30)
        Me.TextBox79.Multiline = True
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(68, 21)
        Me.TextBox79.TabIndex = 39
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label74.Location = New System.Drawing.Point(404, 34)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(17, 12)
        Me.Label74.TabIndex = 38
        Me.Label74.Text = "和"
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox80.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox80.Location = New System.Drawing.Point(336, 30)
        Me.TextBox80.Multiline = True
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(68, 21)
        Me.TextBox80.TabIndex = 37
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label80.Location = New System.Drawing.Point(319, 34)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(17, 12)
        Me.Label80.TabIndex = 36
        Me.Label80.Text = "至"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label102.Location = New System.Drawing.Point(520, 34)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(17, 12)
        Me.Label102.TabIndex = 29
        Me.Label102.Text = "在"
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox81.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox81.Location = New System.Drawing.Point(251, 30)
        Me.TextBox81.Multiline = True
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(68, 21)
        Me.TextBox81.TabIndex = 28
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label103.Location = New System.Drawing.Point(234, 34)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(17, 12)
        Me.Label103.TabIndex = 27
        Me.Label103.Text = "从"
        '
        'Button106
        '
        Me.Button106.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button106.Location = New System.Drawing.Point(720, 123)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(50, 20)
        Me.Button106.TabIndex = 12
        Me.Button106.Text = "重选"
        Me.Button106.UseVisualStyleBackColor = True
        '
        'dgv多组定位复式匹配2
        '
        Me.dgv多组定位复式匹配2.AllowUserToAddRows = False
        Me.dgv多组定位复式匹配2.AllowUserToDeleteRows = False
        Me.dgv多组定位复式匹配2.AllowUserToResizeColumns = False
        Me.dgv多组定位复式匹配2.AllowUserToResizeRows = False
        Me.dgv多组定位复式匹配2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv多组定位复式匹配2.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle60.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle60.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle60.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle60.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle60.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组定位复式匹配2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle60
        Me.dgv多组定位复式匹配2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组定位复式匹配2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn20, Me.DataGridViewCheckBoxColumn7})
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle61.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle61.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle61.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle61.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle61.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle61.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组定位复式匹配2.DefaultCellStyle = DataGridViewCellStyle61
        Me.dgv多组定位复式匹配2.EnableHeadersVisualStyles = False
        Me.dgv多组定位复式匹配2.Location = New System.Drawing.Point(6, 63)
        Me.dgv多组定位复式匹配2.Name = "dgv多组定位复式匹配2"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle62.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle62.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle62.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle62.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle62.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle62.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组定位复式匹配2.RowHeadersDefaultCellStyle = DataGridViewCellStyle62
        Me.dgv多组定位复式匹配2.RowHeadersVisible = False
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle63.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle63.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组定位复式匹配2.RowsDefaultCellStyle = DataGridViewCellStyle63
        Me.dgv多组定位复式匹配2.RowTemplate.Height = 18
        Me.dgv多组定位复式匹配2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组定位复式匹配2.Size = New System.Drawing.Size(708, 125)
        Me.dgv多组定位复式匹配2.TabIndex = 11
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn17.HeaderText = "内容"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn20.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn20.HeaderText = "赔率"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn20.Width = 59
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn7.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn7.HeaderText = "全部"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        Me.DataGridViewCheckBoxColumn7.Width = 35
        '
        'Button107
        '
        Me.Button107.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button107.Location = New System.Drawing.Point(720, 103)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(50, 20)
        Me.Button107.TabIndex = 3
        Me.Button107.Text = "取反"
        Me.Button107.UseVisualStyleBackColor = True
        '
        'Button108
        '
        Me.Button108.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button108.Location = New System.Drawing.Point(720, 83)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(50, 20)
        Me.Button108.TabIndex = 2
        Me.Button108.Text = "全消"
        Me.Button108.UseVisualStyleBackColor = True
        '
        'Button109
        '
        Me.Button109.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button109.Location = New System.Drawing.Point(720, 63)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(50, 20)
        Me.Button109.TabIndex = 1
        Me.Button109.Text = "全选"
        Me.Button109.UseVisualStyleBackColor = True
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.GroupBox40)
        Me.TabPage20.Controls.Add(Me.GroupBox5)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(804, 479)
        Me.TabPage20.TabIndex = 1
        Me.TabPage20.Text = "两码合值"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.CheckBox22)
        Me.GroupBox40.Controls.Add(Me.Panel30)
        Me.GroupBox40.Controls.Add(Me.Button432)
        Me.GroupBox40.Controls.Add(Me.Button192)
        Me.GroupBox40.Controls.Add(Me.Button170)
        Me.GroupBox40.Controls.Add(Me.CheckBox85)
        Me.GroupBox40.Controls.Add(Me.CheckBox86)
        Me.GroupBox40.Controls.Add(Me.ComboBox32)
        Me.GroupBox40.Controls.Add(Me.Label146)
        Me.GroupBox40.Controls.Add(Me.TextBox89)
        Me.GroupBox40.Controls.Add(Me.Label148)
        Me.GroupBox40.Controls.Add(Me.Button124)
        Me.GroupBox40.Controls.Add(Me.dgv多组两码合)
        Me.GroupBox40.Controls.Add(Me.Button125)
        Me.GroupBox40.Controls.Add(Me.Button126)
        Me.GroupBox40.Controls.Add(Me.Button127)
        Me.GroupBox40.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox40.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(363, 470)
        Me.GroupBox40.TabIndex = 52
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "多码合值"
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(205, 360)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox22.TabIndex = 100
        Me.CheckBox22.Text = "号码"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.Panel31)
        Me.Panel30.Controls.Add(Me.Panel32)
        Me.Panel30.Location = New System.Drawing.Point(2, 379)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(360, 88)
        Me.Panel30.TabIndex = 99
        Me.Panel30.Tag = "HZ0"
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.NumericUpDown26)
        Me.Panel31.Controls.Add(Me.Label29)
        Me.Panel31.Controls.Add(Me.Label55)
        Me.Panel31.Controls.Add(Me.NumericUpDown27)
        Me.Panel31.Controls.Add(Me.NumericUpDown30)
        Me.Panel31.Controls.Add(Me.NumericUpDown31)
        Me.Panel31.Controls.Add(Me.Label57)
        Me.Panel31.Controls.Add(Me.Label95)
        Me.Panel31.Controls.Add(Me.Label144)
        Me.Panel31.Controls.Add(Me.NumericUpDown44)
        Me.Panel31.Controls.Add(Me.NumericUpDown45)
        Me.Panel31.Controls.Add(Me.Label145)
        Me.Panel31.Controls.Add(Me.Label147)
        Me.Panel31.Controls.Add(Me.Label149)
        Me.Panel31.Controls.Add(Me.NumericUpDown46)
        Me.Panel31.Controls.Add(Me.NumericUpDown47)
        Me.Panel31.Controls.Add(Me.NumericUpDown48)
        Me.Panel31.Controls.Add(Me.Label165)
        Me.Panel31.Controls.Add(Me.NumericUpDown49)
        Me.Panel31.Controls.Add(Me.NumericUpDown50)
        Me.Panel31.Controls.Add(Me.NumericUpDown51)
        Me.Panel31.Controls.Add(Me.Label166)
        Me.Panel31.Controls.Add(Me.Label168)
        Me.Panel31.Controls.Add(Me.Label170)
        Me.Panel31.Location = New System.Drawing.Point(1, 3)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(355, 78)
        Me.Panel31.TabIndex = 35
        Me.Panel31.Tag = "IN0"
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.Location = New System.Drawing.Point(298, 51)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown26.TabIndex = 64
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label29.Location = New System.Drawing.Point(2, 7)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(59, 12)
        Me.Label29.TabIndex = 17
        Me.Label29.Text = "排位-第一个"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label55.Location = New System.Drawing.Point(115, 7)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(11, 12)
        Me.Label55.TabIndex = 32
        Me.Label55.Text = "~"
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.Location = New System.Drawing.Point(233, 51)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown27.TabIndex = 63
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.Location = New System.Drawing.Point(61, 3)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown30.TabIndex = 37
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.Location = New System.Drawing.Point(126, 3)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown31.TabIndex = 38
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label57.Location = New System.Drawing.Point(180, 7)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(53, 12)
        Me.Label57.TabIndex = 39
        Me.Label57.Text = "排位-5/4"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label95.Location = New System.Drawing.Point(287, 55)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(11, 12)
        Me.Label95.TabIndex = 62
        Me.Label95.Text = "~"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label144.Location = New System.Drawing.Point(287, 7)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(11, 12)
        Me.Label144.TabIndex = 40
        Me.Label144.Text = "~"
        '
        'NumericUpDown44
        '
        Me.NumericUpDown44.Location = New System.Drawing.Point(233, 3)
        Me.NumericUpDown44.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown44.TabIndex = 41
        '
        'NumericUpDown45
        '
        Me.NumericUpDown45.Location = New System.Drawing.Point(298, 3)
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.NumericUpDown45.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown45.TabIndex = 42
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label145.Location = New System.Drawing.Point(8, 31)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(53, 12)
        Me.Label145.TabIndex = 49
        Me.Label145.Text = "排位-2/3"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label147.Location = New System.Drawing.Point(186, 55)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(47, 12)
        Me.Label147.TabIndex = 61
        Me.Label147.Text = "排位-10"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label149.Location = New System.Drawing.Point(115, 31)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(11, 12)
        Me.Label149.TabIndex = 50
        Me.Label149.Text = "~"
        '
        'NumericUpDown46
        '
        Me.NumericUpDown46.Location = New System.Drawing.Point(61, 27)
        Me.NumericUpDown46.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown46.Name = "NumericUpDown46"
        Me.NumericUpDown46.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown46.TabIndex = 51
        '
        'NumericUpDown47
        '
        Me.NumericUpDown47.Location = New System.Drawing.Point(126, 27)
        Me.NumericUpDown47.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown47.Name = "NumericUpDown47"
        Me.NumericUpDown47.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown47.TabIndex = 52
        '
        'NumericUpDown48
        '
        Me.NumericUpDown48.Location = New System.Drawing.Point(126, 51)
        Me.NumericUpDown48.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown48.Name = "NumericUpDown48"
        Me.NumericUpDown48.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown48.TabIndex = 60
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label165.Location = New System.Drawing.Point(180, 31)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(53, 12)
        Me.Label165.TabIndex = 53
        Me.Label165.Text = "排位-4/3"
        '
        'NumericUpDown49
        '
        Me.NumericUpDown49.Location = New System.Drawing.Point(298, 27)
        Me.NumericUpDown49.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown49.Name = "NumericUpDown49"
        Me.NumericUpDown49.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown49.TabIndex = 56
        '
        'NumericUpDown50
        '
        Me.NumericUpDown50.Location = New System.Drawing.Point(61, 51)
        Me.NumericUpDown50.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown50.Name = "NumericUpDown50"
        Me.NumericUpDown50.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown50.TabIndex = 59
        '
        'NumericUpDown51
        '
        Me.NumericUpDown51.Location = New System.Drawing.Point(233, 27)
        Me.NumericUpDown51.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown51.Name = "NumericUpDown51"
        Me.NumericUpDown51.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown51.TabIndex = 55
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
    End Sub

End Class
