Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart26()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(13, 23)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(77, 12)
        Me.Label93.TabIndex = 21
        Me.Label93.Text = "请注册软件"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.NumericUpDown70)
        Me.TabPage3.Controls.Add(Me.Label674)
        Me.TabPage3.Controls.Add(Me.NumericUpDown71)
        Me.TabPage3.Controls.Add(Me.Button585)
        Me.TabPage3.Controls.Add(Me.Button588)
        Me.TabPage3.Controls.Add(Me.CheckBox226)
        Me.TabPage3.Controls.Add(Me.Button83)
        Me.TabPage3.Controls.Add(Me.Button562)
        Me.TabPage3.Controls.Add(Me.Label558)
        Me.TabPage3.Controls.Add(Me.Label559)
        Me.TabPage3.Controls.Add(Me.NumericUpDown310)
        Me.TabPage3.Controls.Add(Me.NumericUpDown311)
        Me.TabPage3.Controls.Add(Me.Button466)
        Me.TabPage3.Controls.Add(Me.Panel43)
        Me.TabPage3.Controls.Add(Me.Button463)
        Me.TabPage3.Controls.Add(Me.Label545)
        Me.TabPage3.Controls.Add(Me.CheckBox149)
        Me.TabPage3.Controls.Add(Me.Button457)
        Me.TabPage3.Controls.Add(Me.Button441)
        Me.TabPage3.Controls.Add(Me.TextBox123)
        Me.TabPage3.Controls.Add(Me.Label221)
        Me.TabPage3.Controls.Add(Me.GroupBox48)
        Me.TabPage3.Controls.Add(Me.GroupBox45)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.NumericUpDown58)
        Me.TabPage3.Controls.Add(Me.NumericUpDown59)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.TextBox41)
        Me.TabPage3.Controls.Add(Me.Label33)
        Me.TabPage3.Controls.Add(Me.Button82)
        Me.TabPage3.Controls.Add(Me.Button78)
        Me.TabPage3.Controls.Add(Me.Button79)
        Me.TabPage3.Controls.Add(Me.Button80)
        Me.TabPage3.Controls.Add(Me.Button81)
        Me.TabPage3.Controls.Add(Me.Button77)
        Me.TabPage3.Controls.Add(Me.Button76)
        Me.TabPage3.Controls.Add(Me.Button75)
        Me.TabPage3.Controls.Add(Me.Button56)
        Me.TabPage3.Location = New System.Drawing.Point(4, 49)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(844, 577)
        Me.TabPage3.TabIndex = 9
        Me.TabPage3.Text = "盘口自定"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'NumericUpDown70
        '
        Me.NumericUpDown70.Location = New System.Drawing.Point(238, 14)
        Me.NumericUpDown70.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown70.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown70.Name = "NumericUpDown70"
        Me.NumericUpDown70.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown70.TabIndex = 98
        Me.NumericUpDown70.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label674
        '
        Me.Label674.AutoSize = True
        Me.Label674.Location = New System.Drawing.Point(227, 18)
        Me.Label674.Name = "Label674"
        Me.Label674.Size = New System.Drawing.Size(11, 12)
        Me.Label674.TabIndex = 97
        Me.Label674.Text = "~"
        '
        'NumericUpDown71
        '
        Me.NumericUpDown71.Location = New System.Drawing.Point(173, 14)
        Me.NumericUpDown71.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown71.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown71.Name = "NumericUpDown71"
        Me.NumericUpDown71.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown71.TabIndex = 96
        Me.NumericUpDown71.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button585
        '
        Me.Button585.Location = New System.Drawing.Point(714, 511)
        Me.Button585.Name = "Button585"
        Me.Button585.Size = New System.Drawing.Size(86, 23)
        Me.Button585.TabIndex = 95
        Me.Button585.Text = "更新下拉栏"
        Me.Button585.UseVisualStyleBackColor = True
        '
        'Button588
        '
        Me.Button588.Location = New System.Drawing.Point(292, 13)
        Me.Button588.Name = "Button588"
        Me.Button588.Size = New System.Drawing.Size(47, 23)
        Me.Button588.TabIndex = 94
        Me.Button588.Text = "查询"
        Me.Button588.UseVisualStyleBackColor = True
        '
        'CheckBox226
        '
        Me.CheckBox226.AutoSize = True
        Me.CheckBox226.Location = New System.Drawing.Point(588, 404)
        Me.CheckBox226.Name = "CheckBox226"
        Me.CheckBox226.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox226.TabIndex = 86
        Me.CheckBox226.Text = "更新完自动存"
        Me.CheckBox226.UseVisualStyleBackColor = True
        '
        'Button83
        '
        Me.Button83.Location = New System.Drawing.Point(586, 420)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(86, 30)
        Me.Button83.TabIndex = 85
        Me.Button83.Text = "更新最大最小值"
        Me.Button83.UseVisualStyleBackColor = True
        '
        'Button562
        '
        Me.Button562.Location = New System.Drawing.Point(584, 125)
        Me.Button562.Name = "Button562"
        Me.Button562.Size = New System.Drawing.Size(86, 23)
        Me.Button562.TabIndex = 84
        Me.Button562.Text = "金米浆"
        Me.Button562.UseVisualStyleBackColor = True
        '
        'Label558
        '
        Me.Label558.AutoSize = True
        Me.Label558.Location = New System.Drawing.Point(588, 364)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(77, 12)
        Me.Label558.TabIndex = 80
        Me.Label558.Text = "交集下注范围"
        '
        'Label559
        '
        Me.Label559.AutoSize = True
        Me.Label559.Location = New System.Drawing.Point(621, 381)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(11, 12)
        Me.Label559.TabIndex = 83
        Me.Label559.Text = "~"
        '
        'NumericUpDown310
        '
        Me.NumericUpDown310.Location = New System.Drawing.Point(581, 377)
        Me.NumericUpDown310.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown310.Name = "NumericUpDown310"
        Me.NumericUpDown310.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown310.TabIndex = 81
        '
        'NumericUpDown311
        '
        Me.NumericUpDown311.Location = New System.Drawing.Point(632, 377)
        Me.NumericUpDown311.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown311.Name = "NumericUpDown311"
        Me.NumericUpDown311.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown311.TabIndex = 82
        '
        'Button466
        '
        Me.Button466.Location = New System.Drawing.Point(584, 334)
        Me.Button466.Name = "Button466"
        Me.Button466.Size = New System.Drawing.Size(86, 27)
        Me.Button466.TabIndex = 79
        Me.Button466.Text = "交集下注范围"
        Me.Button466.UseVisualStyleBackColor = True
        '
        'Panel43
        '
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel43.Controls.Add(Me.Button465)
        Me.Panel43.Controls.Add(Me.Label556)
        Me.Panel43.Controls.Add(Me.Label552)
        Me.Panel43.Controls.Add(Me.NumericUpDown308)
        Me.Panel43.Controls.Add(Me.NumericUpDown305)
        Me.Panel43.Controls.Add(Me.NumericUpDown309)
        Me.Panel43.Controls.Add(Me.Label553)
        Me.Panel43.Controls.Add(Me.Label557)
        Me.Panel43.Controls.Add(Me.Label554)
        Me.Panel43.Controls.Add(Me.Label555)
        Me.Panel43.Controls.Add(Me.NumericUpDown306)
        Me.Panel43.Controls.Add(Me.NumericUpDown307)
        Me.Panel43.Location = New System.Drawing.Point(697, 128)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(111, 135)
        Me.Panel43.TabIndex = 78
        '
        'Button465
        '
        Me.Button465.Location = New System.Drawing.Point(10, 3)
        Me.Button465.Name = "Button465"
        Me.Button465.Size = New System.Drawing.Size(86, 25)
        Me.Button465.TabIndex = 67
        Me.Button465.Text = "从工具获取"
        Me.Button465.UseVisualStyleBackColor = True
        '
        'Label556
        '
        Me.Label556.AutoSize = True
        Me.Label556.Location = New System.Drawing.Point(49, 111)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(11, 12)
        Me.Label556.TabIndex = 77
        Me.Label556.Text = "~"
        '
        'Label552
        '
        Me.Label552.AutoSize = True
        Me.Label552.Location = New System.Drawing.Point(3, 40)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(17, 12)
        Me.Label552.TabIndex = 68
        Me.Label552.Text = "敌"
        '
        'NumericUpDown308
        '
        Me.NumericUpDown308.Location = New System.Drawing.Point(60, 107)
        Me.NumericUpDown308.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown308.Name = "NumericUpDown308"
        Me.NumericUpDown308.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown308.TabIndex = 76
        '
        'NumericUpDown305
        '
        Me.NumericUpDown305.Location = New System.Drawing.Point(20, 36)
        Me.NumericUpDown305.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown305.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown305.Name = "NumericUpDown305"
        Me.NumericUpDown305.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown305.TabIndex = 44
        Me.NumericUpDown305.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown309
        '
        Me.NumericUpDown309.Location = New System.Drawing.Point(9, 107)
        Me.NumericUpDown309.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown309.Name = "NumericUpDown309"
        Me.NumericUpDown309.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown309.TabIndex = 75
        '
        'Label553
        '
        Me.Label553.AutoSize = True
        Me.Label553.Location = New System.Drawing.Point(60, 40)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(41, 12)
        Me.Label553.TabIndex = 69
        Me.Label553.Text = "杀小数"
        '
        'Label557
        '
        Me.Label557.AutoSize = True
        Me.Label557.Location = New System.Drawing.Point(29, 94)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(53, 12)
        Me.Label557.TabIndex = 74
        Me.Label557.Text = "打个数+/-"
        '
        'Label554
        '
        Me.Label554.AutoSize = True
        Me.Label554.Location = New System.Drawing.Point(29, 58)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(53, 12)
        Me.Label554.TabIndex = 70
        Me.Label554.Text = "打个数+/-"
        '
        'Label555
        '
        Me.Label555.AutoSize = True
        Me.Label555.Location = New System.Drawing.Point(49, 75)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(11, 12)
        Me.Label555.TabIndex = 73
        Me.Label555.Text = "~"
        '
        'NumericUpDown306
        '
        Me.NumericUpDown306.Location = New System.Drawing.Point(9, 71)
        Me.NumericUpDown306.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown306.Name = "NumericUpDown306"
        Me.NumericUpDown306.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown306.TabIndex = 71
        '
        'NumericUpDown307
        '
        Me.NumericUpDown307.Location = New System.Drawing.Point(60, 71)
        Me.NumericUpDown307.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown307.Name = "NumericUpDown307"
        Me.NumericUpDown307.Size = New System.Drawing.Size(40, 21)
        Me.NumericUpDown307.TabIndex = 72
        '
        'Button463
        '
        Me.Button463.Location = New System.Drawing.Point(584, 33)
        Me.Button463.Name = "Button463"
        Me.Button463.Size = New System.Drawing.Size(86, 23)
        Me.Button463.TabIndex = 66
        Me.Button463.Text = "反选复制"
        Me.Button463.UseVisualStyleBackColor = True
        '
        'Label545
        '
        Me.Label545.AutoSize = True
        Me.Label545.Location = New System.Drawing.Point(588, 493)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(53, 12)
        Me.Label545.TabIndex = 65
        Me.Label545.Text = "下注金额"
        '
        'CheckBox149
        '
        Me.CheckBox149.AutoSize = True
        Me.CheckBox149.Location = New System.Drawing.Point(708, 51)
        Me.CheckBox149.Name = "CheckBox149"
        Me.CheckBox149.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox149.TabIndex = 64
        Me.CheckBox149.Text = "豹子/全下注"
        Me.CheckBox149.UseVisualStyleBackColor = True
        '
        'Button457
        '
        Me.Button457.Location = New System.Drawing.Point(709, 67)
        Me.Button457.Name = "Button457"
        Me.Button457.Size = New System.Drawing.Size(94, 23)
        Me.Button457.TabIndex = 63
        Me.Button457.Text = "顺序正序下注"
        Me.Button457.UseVisualStyleBackColor = True
        '
        'Button441
        '
        Me.Button441.Location = New System.Drawing.Point(584, 263)
        Me.Button441.Name = "Button441"
        Me.Button441.Size = New System.Drawing.Size(86, 23)
        Me.Button441.TabIndex = 50
        Me.Button441.Text = "从工具拷入"
        Me.Button441.UseVisualStyleBackColor = True
        '
        'TextBox123
        '
        Me.TextBox123.Location = New System.Drawing.Point(726, 101)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(65, 21)
        Me.TextBox123.TabIndex = 49
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(695, 105)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(29, 12)
        Me.Label221.TabIndex = 48
        Me.Label221.Text = "额外"
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.dgv交集工具)
        Me.GroupBox48.Location = New System.Drawing.Point(16, 40)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(562, 493)
        Me.GroupBox48.TabIndex = 47
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "交集工具"
        '
        'dgv交集工具
        '
        Me.dgv交集工具.AllowDrop = True
        Me.dgv交集工具.AllowUserToAddRows = False
        Me.dgv交集工具.AllowUserToResizeRows = False
        Me.dgv交集工具.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv交集工具.BackgroundColor = System.Drawing.Color.White
        Me.dgv交集工具.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv交集工具.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column17, Me.Column8, Me.Column6, Me.Column18, Me.Column19, Me.Column20, Me.Column10})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv交集工具.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgv交集工具.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv交集工具.EnableHeadersVisualStyles = False
        Me.dgv交集工具.Location = New System.Drawing.Point(3, 17)
        Me.dgv交集工具.Name = "dgv交集工具"
        Me.dgv交集工具.RowHeadersVisible = False
        Me.dgv交集工具.RowTemplate.Height = 23
        Me.dgv交集工具.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv交集工具.Size = New System.Drawing.Size(556, 473)
        Me.dgv交集工具.TabIndex = 1
        '
        'Column17
        '
        Me.Column17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column17.FillWeight = 76.36552!
        Me.Column17.HeaderText = "下标"
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        Me.Column17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column17.Width = 40
        '
        'Column8
        '
        Me.Column8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column8.HeaderText = "投"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column8.Width = 40
        '
        'Column6
        '
        Me.Column6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Column6.FillWeight = 76.36552!
        Me.Column6.HeaderText = "列1"
        Me.Column6.Name = "Column6"
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column6.Width = 35
        '
        'Column18
        '
        Me.Column18.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column18.FillWeight = 76.36552!
        Me.Column18.HeaderText = ""
        Me.Column18.Name = "Column18"
        Me.Column18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column19
        '
        Me.Column19.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column19.FillWeight = 76.36552!
        Me.Column19.HeaderText = "列2"
        Me.Column19.Name = "Column19"
        Me.Column19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column19.Visible = False
        '
        'Column20
        '
        Me.Column20.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column20.FillWeight = 76.36552!
        Me.Column20.HeaderText = "额外"
        Me.Column20.Name = "Column20"
        Me.Column20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column20.Width = 40
        '
        'Column10
        '
        Me.Column10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column10.HeaderText = "下注"
        Me.Column10.Name = "Column10"
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column10.Width = 35
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.TextBox29)
        Me.GroupBox45.Location = New System.Drawing.Point(691, 271)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(137, 234)
        Me.GroupBox45.TabIndex = 46
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "注金"
        '
        'TextBox29
        '
        Me.TextBox29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox29.Location = New System.Drawing.Point(3, 17)
        Me.TextBox29.Multiline = True
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox29.Size = New System.Drawing.Size(131, 214)
        Me.TextBox29.TabIndex = 0
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label60.Location = New System.Drawing.Point(772, 25)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(16, 16)
        Me.Label60.TabIndex = 45
        Me.Label60.Text = "~"
        '
        'NumericUpDown58
        '
        Me.NumericUpDown58.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown58.Location = New System.Drawing.Point(788, 23)
        Me.NumericUpDown58.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown58.Name = "NumericUpDown58"
        Me.NumericUpDown58.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown58.TabIndex = 44
        '
        'NumericUpDown59
        '
        Me.NumericUpDown59.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown59.Location = New System.Drawing.Point(729, 23)
        Me.NumericUpDown59.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown59.Name = "NumericUpDown59"
        Me.NumericUpDown59.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown59.TabIndex = 43
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(676, 27)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(53, 12)
        Me.Label61.TabIndex = 42
        Me.Label61.Text = "随机号码"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(590, 468)
        Me.TextBox41.MaxLength = 4
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(69, 21)
        Me.TextBox41.TabIndex = 38
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Label33.Location = New System.Drawing.Point(599, 453)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(53, 12)
        Me.Label33.TabIndex = 37
        Me.Label33.Text = "最大名额"
        '
        'Button82
        '
        Me.Button82.Location = New System.Drawing.Point(584, 240)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(86, 23)
        Me.Button82.TabIndex = 35
        Me.Button82.Text = "自定义顺序"
        Me.Button82.UseVisualStyleBackColor = True
        '
        'Button78
        '
        Me.Button78.Location = New System.Drawing.Point(584, 217)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(86, 23)
        Me.Button78.TabIndex = 34
        Me.Button78.Text = "末大数"
        Me.Button78.UseVisualStyleBackColor = True
        '
        'Button79
        '
        Me.Button79.Location = New System.Drawing.Point(584, 194)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(86, 23)
        Me.Button79.TabIndex = 33
        Me.Button79.Text = "末小数"
        Me.Button79.UseVisualStyleBackColor = True
        '
        'Button80
        '
        Me.Button80.Location = New System.Drawing.Point(584, 171)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(86, 23)
        Me.Button80.TabIndex = 32
        Me.Button80.Text = "头大数"
        Me.Button80.UseVisualStyleBackColor = True
        '
        'Button81
        '
        Me.Button81.Location = New System.Drawing.Point(584, 148)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(86, 23)
        Me.Button81.TabIndex = 31
        Me.Button81.Text = "头小数"
        Me.Button81.UseVisualStyleBackColor = True
        '
        'Button77
        '
        Me.Button77.Location = New System.Drawing.Point(584, 102)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(86, 23)
        Me.Button77.TabIndex = 30
        Me.Button77.Text = "浆"
        Me.Button77.UseVisualStyleBackColor = True
        '
        'Button76
        '
        Me.Button76.Location = New System.Drawing.Point(584, 79)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(86, 23)
        Me.Button76.TabIndex = 29
        Me.Button76.Text = "大"
        Me.Button76.UseVisualStyleBackColor = True
        '
        'Button75
        '
        Me.Button75.Location = New System.Drawing.Point(584, 56)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(86, 23)
        Me.Button75.TabIndex = 28
        Me.Button75.Text = "小"
        Me.Button75.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(584, 10)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(86, 23)
        Me.Button56.TabIndex = 27
        Me.Button56.Text = "下标"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TabControl7)
        Me.TabPage5.Location = New System.Drawing.Point(4, 49)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(844, 577)
        Me.TabPage5.TabIndex = 14
        Me.TabPage5.Text = "计划结果"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabControl7
        '
        Me.TabControl7.Controls.Add(Me.TabPage24)
        Me.TabControl7.Controls.Add(Me.TabPage25)
        Me.TabControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl7.Location = New System.Drawing.Point(3, 3)
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.SelectedIndex = 0
        Me.TabControl7.Size = New System.Drawing.Size(838, 571)
        Me.TabControl7.TabIndex = 102
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.Button153)
        Me.TabPage24.Controls.Add(Me.Button154)
        Me.TabPage24.Controls.Add(Me.Button155)
        Me.TabPage24.Controls.Add(Me.Button156)
        Me.TabPage24.Controls.Add(Me.CheckBox43)
        Me.TabPage24.Controls.Add(Me.GroupBox46)
        Me.TabPage24.Controls.Add(Me.GroupBox47)
        Me.TabPage24.Controls.Add(Me.CheckBox145)
        Me.TabPage24.Controls.Add(Me.RadioButton148)
        Me.TabPage24.Controls.Add(Me.RadioButton147)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage24.Size = New System.Drawing.Size(830, 545)
        Me.TabPage24.TabIndex = 0
        Me.TabPage24.Text = "基础计划"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'Button153
        '
        Me.Button153.Location = New System.Drawing.Point(6, 23)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(107, 23)
        Me.Button153.TabIndex = 0
        Me.Button153.Text = "交集计算"
        Me.Button153.UseVisualStyleBackColor = True
        '
        'Button154
        '
        Me.Button154.Location = New System.Drawing.Point(119, 23)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(107, 23)
        Me.Button154.TabIndex = 1
        Me.Button154.Text = "交集转计划"
        Me.Button154.UseVisualStyleBackColor = True
        '
        'Button155
        '
        Me.Button155.Location = New System.Drawing.Point(232, 23)
        Me.Button155.Name = "Button155"
        Me.Button155.Size = New System.Drawing.Size(107, 23)
        Me.Button155.TabIndex = 2
        Me.Button155.Text = "取投注序列"
        Me.Button155.UseVisualStyleBackColor = True
        '
        'Button156
        '
        Me.Button156.Location = New System.Drawing.Point(345, 23)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(107, 23)
        Me.Button156.TabIndex = 3
        Me.Button156.Text = "元素转"
        Me.Button156.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Location = New System.Drawing.Point(496, 27)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox43.TabIndex = 4
        Me.CheckBox43.Text = "带颜色序"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.TextBox30)
        Me.GroupBox46.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(818, 124)
        Me.GroupBox46.TabIndex = 5
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "交集值"
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox30.Location = New System.Drawing.Point(3, 17)
        Me.TextBox30.Multiline = True
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox30.Size = New System.Drawing.Size(812, 104)
        Me.TextBox30.TabIndex = 1
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.TextBox31)
        Me.GroupBox47.Location = New System.Drawing.Point(6, 185)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(818, 332)
        Me.GroupBox47.TabIndex = 6
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "基础计划"
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox31.Location = New System.Drawing.Point(3, 17)
        Me.TextBox31.Multiline = True
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox31.Size = New System.Drawing.Size(812, 312)
        Me.TextBox31.TabIndex = 1
        '
        'CheckBox145
        '
        Me.CheckBox145.AutoSize = True
        Me.CheckBox145.Location = New System.Drawing.Point(574, 27)
        Me.CheckBox145.Name = "CheckBox145"
        Me.CheckBox145.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox145.TabIndex = 43
        Me.CheckBox145.Text = "不显计划"
        Me.CheckBox145.UseVisualStyleBackColor = True
        '
        'RadioButton148
        '
        Me.RadioButton148.AutoSize = True
        Me.RadioButton148.Location = New System.Drawing.Point(723, 26)
        Me.RadioButton148.Name = "RadioButton148"
        Me.RadioButton148.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton148.TabIndex = 45
        Me.RadioButton148.Text = "押注法"
        Me.RadioButton148.UseVisualStyleBackColor = True
        '
        'RadioButton147
        '
        Me.RadioButton147.AutoSize = True
        Me.RadioButton147.Checked = True
        Me.RadioButton147.Location = New System.Drawing.Point(652, 26)
        Me.RadioButton147.Name = "RadioButton147"
        Me.RadioButton147.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton147.TabIndex = 44
        Me.RadioButton147.TabStop = True
        Me.RadioButton147.Text = "文字替换"
        Me.RadioButton147.UseVisualStyleBackColor = True
        '
        'TabPage25
        '
        Me.TabPage25.Controls.Add(Me.Button148)
        Me.TabPage25.Controls.Add(Me.Button147)
        Me.TabPage25.Controls.Add(Me.GroupBox166)
        Me.TabPage25.Controls.Add(Me.GroupBox167)
        Me.TabPage25.Controls.Add(Me.Button592)
        Me.TabPage25.Controls.Add(Me.Button590)
        Me.TabPage25.Controls.Add(Me.Button589)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(830, 545)
        Me.TabPage25.TabIndex = 1
        Me.TabPage25.Text = "尾盘附加"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'Button148
        '
        Me.Button148.Location = New System.Drawing.Point(481, 489)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(107, 40)
        Me.Button148.TabIndex = 101
        Me.Button148.Text = "元素转"
        Me.Button148.UseVisualStyleBackColor = True
        '
        'Button147
        '
        Me.Button147.Location = New System.Drawing.Point(20, 489)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(107, 40)
        Me.Button147.TabIndex = 100
        Me.Button147.Text = "元素转"
        Me.Button147.UseVisualStyleBackColor = True
        '
        'GroupBox166
        '
        Me.GroupBox166.Controls.Add(Me.TextBox176)
        Me.GroupBox166.Location = New System.Drawing.Point(17, 22)
        Me.GroupBox166.Name = "GroupBox166"
        Me.GroupBox166.Size = New System.Drawing.Size(314, 461)
        Me.GroupBox166.TabIndex = 95
        Me.GroupBox166.TabStop = False
        Me.GroupBox166.Text = "修改"
        '
        'TextBox176
        '
        Me.TextBox176.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox176.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
