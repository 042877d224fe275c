Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart27()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TextBox176.Location = New System.Drawing.Point(3, 17)
        Me.TextBox176.Multiline = True
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox176.Size = New System.Drawing.Size(308, 441)
        Me.TextBox176.TabIndex = 1
        '
        'GroupBox167
        '
        Me.GroupBox167.Controls.Add(Me.TextBox177)
        Me.GroupBox167.Location = New System.Drawing.Point(478, 19)
        Me.GroupBox167.Name = "GroupBox167"
        Me.GroupBox167.Size = New System.Drawing.Size(300, 464)
        Me.GroupBox167.TabIndex = 96
        Me.GroupBox167.TabStop = False
        Me.GroupBox167.Text = "版本獨碰"
        '
        'TextBox177
        '
        Me.TextBox177.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox177.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox177.Location = New System.Drawing.Point(3, 17)
        Me.TextBox177.Multiline = True
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox177.Size = New System.Drawing.Size(294, 444)
        Me.TextBox177.TabIndex = 1
        '
        'Button592
        '
        Me.Button592.Location = New System.Drawing.Point(671, 489)
        Me.Button592.Name = "Button592"
        Me.Button592.Size = New System.Drawing.Size(107, 40)
        Me.Button592.TabIndex = 99
        Me.Button592.Text = "生成全方案"
        Me.Button592.UseVisualStyleBackColor = True
        '
        'Button590
        '
        Me.Button590.Location = New System.Drawing.Point(359, 193)
        Me.Button590.Name = "Button590"
        Me.Button590.Size = New System.Drawing.Size(88, 52)
        Me.Button590.TabIndex = 97
        Me.Button590.Text = "一鍵碰"
        Me.Button590.UseVisualStyleBackColor = True
        '
        'Button589
        '
        Me.Button589.Location = New System.Drawing.Point(221, 489)
        Me.Button589.Name = "Button589"
        Me.Button589.Size = New System.Drawing.Size(107, 40)
        Me.Button589.TabIndex = 98
        Me.Button589.Text = "生成試機"
        Me.Button589.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button584)
        Me.TabPage1.Controls.Add(Me.Button144)
        Me.TabPage1.Controls.Add(Me.Button117)
        Me.TabPage1.Controls.Add(Me.Button116)
        Me.TabPage1.Controls.Add(Me.Button98)
        Me.TabPage1.Controls.Add(Me.ComboBox27)
        Me.TabPage1.Controls.Add(Me.Label438)
        Me.TabPage1.Controls.Add(Me.Button97)
        Me.TabPage1.Controls.Add(Me.GroupBox24)
        Me.TabPage1.Controls.Add(Me.Button91)
        Me.TabPage1.Controls.Add(Me.ComboBox6)
        Me.TabPage1.Controls.Add(Me.Label437)
        Me.TabPage1.Controls.Add(Me.Button90)
        Me.TabPage1.Controls.Add(Me.GroupBox12)
        Me.TabPage1.Controls.Add(Me.Button94)
        Me.TabPage1.Controls.Add(Me.Button95)
        Me.TabPage1.Controls.Add(Me.Button96)
        Me.TabPage1.Controls.Add(Me.Button93)
        Me.TabPage1.Controls.Add(Me.ComboBox4)
        Me.TabPage1.Controls.Add(Me.Label436)
        Me.TabPage1.Controls.Add(Me.Button92)
        Me.TabPage1.Controls.Add(Me.GroupBox11)
        Me.TabPage1.Controls.Add(Me.Button443)
        Me.TabPage1.Controls.Add(Me.GroupBox9)
        Me.TabPage1.Controls.Add(Me.Button196)
        Me.TabPage1.Controls.Add(Me.Button201)
        Me.TabPage1.Controls.Add(Me.GroupBox10)
        Me.TabPage1.Controls.Add(Me.Button202)
        Me.TabPage1.Controls.Add(Me.CheckBox165)
        Me.TabPage1.Location = New System.Drawing.Point(4, 49)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(844, 577)
        Me.TabPage1.TabIndex = 15
        Me.TabPage1.Text = "大底分割"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button584
        '
        Me.Button584.Location = New System.Drawing.Point(185, 288)
        Me.Button584.Name = "Button584"
        Me.Button584.Size = New System.Drawing.Size(90, 23)
        Me.Button584.TabIndex = 103
        Me.Button584.Text = "加入新方案"
        Me.Button584.UseVisualStyleBackColor = True
        '
        'Button144
        '
        Me.Button144.Location = New System.Drawing.Point(750, 479)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(91, 23)
        Me.Button144.TabIndex = 102
        Me.Button144.Text = "刪除選中行"
        Me.Button144.UseVisualStyleBackColor = True
        '
        'Button117
        '
        Me.Button117.Location = New System.Drawing.Point(750, 341)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(91, 23)
        Me.Button117.TabIndex = 101
        Me.Button117.Text = "保存資料"
        Me.Button117.UseVisualStyleBackColor = True
        '
        'Button116
        '
        Me.Button116.Location = New System.Drawing.Point(750, 316)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(91, 23)
        Me.Button116.TabIndex = 100
        Me.Button116.Text = "刪除選中行"
        Me.Button116.UseVisualStyleBackColor = True
        '
        'Button98
        '
        Me.Button98.Location = New System.Drawing.Point(750, 456)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(91, 23)
        Me.Button98.TabIndex = 99
        Me.Button98.Text = "保存"
        Me.Button98.UseVisualStyleBackColor = True
        '
        'ComboBox27
        '
        Me.ComboBox27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Location = New System.Drawing.Point(750, 425)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(91, 20)
        Me.ComboBox27.TabIndex = 98
        '
        'Label438
        '
        Me.Label438.AutoSize = True
        Me.Label438.Location = New System.Drawing.Point(748, 413)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(53, 12)
        Me.Label438.TabIndex = 97
        Me.Label438.Text = "數據類型"
        '
        'Button97
        '
        Me.Button97.Location = New System.Drawing.Point(750, 390)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(91, 23)
        Me.Button97.TabIndex = 96
        Me.Button97.Text = "導入..."
        Me.Button97.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.dgv大底分割)
        Me.GroupBox24.Location = New System.Drawing.Point(340, 372)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(402, 197)
        Me.GroupBox24.TabIndex = 95
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "大底分割結果"
        '
        'dgv大底分割
        '
        Me.dgv大底分割.AllowDrop = True
        Me.dgv大底分割.AllowUserToAddRows = False
        Me.dgv大底分割.AllowUserToResizeRows = False
        Me.dgv大底分割.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv大底分割.BackgroundColor = System.Drawing.Color.White
        Me.dgv大底分割.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv大底分割.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51})
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv大底分割.DefaultCellStyle = DataGridViewCellStyle11
        Me.dgv大底分割.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv大底分割.EnableHeadersVisualStyles = False
        Me.dgv大底分割.Location = New System.Drawing.Point(3, 17)
        Me.dgv大底分割.Name = "dgv大底分割"
        Me.dgv大底分割.RowHeadersVisible = False
        Me.dgv大底分割.RowTemplate.Height = 23
        Me.dgv大底分割.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv大底分割.Size = New System.Drawing.Size(396, 177)
        Me.dgv大底分割.TabIndex = 2
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn43.FillWeight = 76.36552!
        Me.DataGridViewTextBoxColumn43.HeaderText = "注號"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn43.Width = 35
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn46.FillWeight = 76.36552!
        Me.DataGridViewTextBoxColumn46.HeaderText = "復式"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn50.FillWeight = 76.36552!
        Me.DataGridViewTextBoxColumn50.HeaderText = "玩法"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn51.FillWeight = 76.36552!
        Me.DataGridViewTextBoxColumn51.HeaderText = "倍數"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn51.Width = 40
        '
        'Button91
        '
        Me.Button91.Location = New System.Drawing.Point(750, 276)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(91, 23)
        Me.Button91.TabIndex = 94
        Me.Button91.Text = "選中加入方案"
        Me.Button91.UseVisualStyleBackColor = True
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(750, 220)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(91, 20)
        Me.ComboBox6.TabIndex = 93
        '
        'Label437
        '
        Me.Label437.AutoSize = True
        Me.Label437.Location = New System.Drawing.Point(748, 208)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(53, 12)
        Me.Label437.TabIndex = 92
        Me.Label437.Text = "數據類型"
        '
        'Button90
        '
        Me.Button90.Location = New System.Drawing.Point(750, 185)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(91, 23)
        Me.Button90.TabIndex = 91
        Me.Button90.Text = "導入中獎號..."
        Me.Button90.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TextBox12)
        Me.GroupBox12.Location = New System.Drawing.Point(340, 179)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(402, 187)
        Me.GroupBox12.TabIndex = 90
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "中獎號"
        '
        'TextBox12
        '
        Me.TextBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox12.Location = New System.Drawing.Point(3, 17)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox12.Size = New System.Drawing.Size(396, 167)
        Me.TextBox12.TabIndex = 0
        '
        'Button94
        '
        Me.Button94.Location = New System.Drawing.Point(750, 253)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(91, 23)
        Me.Button94.TabIndex = 87
        Me.Button94.Text = "保存"
        Me.Button94.UseVisualStyleBackColor = True
        '
        'Button95
        '
        Me.Button95.Location = New System.Drawing.Point(750, 145)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(91, 23)
        Me.Button95.TabIndex = 86
        Me.Button95.Text = "導出拼接"
        Me.Button95.UseVisualStyleBackColor = True
        '
        'Button96
        '
        Me.Button96.Location = New System.Drawing.Point(750, 122)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(91, 23)
        Me.Button96.TabIndex = 85
        Me.Button96.Text = "清空拼接"
        Me.Button96.UseVisualStyleBackColor = True
        '
        'Button93
        '
        Me.Button93.Location = New System.Drawing.Point(750, 76)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(91, 23)
        Me.Button93.TabIndex = 17
        Me.Button93.Text = "清空分割"
        Me.Button93.UseVisualStyleBackColor = True
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(750, 33)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(91, 20)
        Me.ComboBox4.TabIndex = 16
        '
        'Label436
        '
        Me.Label436.AutoSize = True
        Me.Label436.Location = New System.Drawing.Point(748, 21)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(53, 12)
        Me.Label436.TabIndex = 15
        Me.Label436.Text = "數據類型"
        '
        'Button92
        '
        Me.Button92.Location = New System.Drawing.Point(750, 53)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(91, 23)
        Me.Button92.TabIndex = 14
        Me.Button92.Text = "導入..."
        Me.Button92.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.dgv大底拼接)
        Me.GroupBox11.Location = New System.Drawing.Point(337, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(402, 167)
        Me.GroupBox11.TabIndex = 13
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "大底拼接"
        '
        'dgv大底拼接
        '
        Me.dgv大底拼接.AllowDrop = True
        Me.dgv大底拼接.AllowUserToAddRows = False
        Me.dgv大底拼接.AllowUserToResizeRows = False
        Me.dgv大底拼接.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv大底拼接.BackgroundColor = System.Drawing.Color.White
        Me.dgv大底拼接.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv大底拼接.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn34, Me.Column11, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn40})
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv大底拼接.DefaultCellStyle = DataGridViewCellStyle13
        Me.dgv大底拼接.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv大底拼接.EnableHeadersVisualStyles = False
        Me.dgv大底拼接.Location = New System.Drawing.Point(3, 17)
        Me.dgv大底拼接.Name = "dgv大底拼接"
        Me.dgv大底拼接.RowHeadersVisible = False
        Me.dgv大底拼接.RowTemplate.Height = 23
        Me.dgv大底拼接.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv大底拼接.Size = New System.Drawing.Size(396, 147)
        Me.dgv大底拼接.TabIndex = 2
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn25.FillWeight = 76.36552!
        Me.DataGridViewTextBoxColumn25.HeaderText = "樣本"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn25.Width = 40
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn31.FillWeight = 76.36552!
        Me.DataGridViewTextBoxColumn31.HeaderText = "注號"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn31.Width = 35
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn34.FillWeight = 76.36552!
        Me.DataGridViewTextBoxColumn34.HeaderText = "復式"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column11
        '
        Me.Column11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column11.HeaderText = "對碼方案"
        Me.Column11.Name = "Column11"
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column11.Width = 65
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn37.FillWeight = 76.36552!
        Me.DataGridViewTextBoxColumn37.HeaderText = "玩法"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn40.FillWeight = 76.36552!
        Me.DataGridViewTextBoxColumn40.HeaderText = "倍數"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn40.Width = 40
        '
        'Button443
        '
        Me.Button443.Location = New System.Drawing.Point(185, 316)
        Me.Button443.Name = "Button443"
        Me.Button443.Size = New System.Drawing.Size(90, 23)
        Me.Button443.TabIndex = 12
        Me.Button443.Text = "生成"
        Me.Button443.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label672)
        Me.GroupBox9.Controls.Add(Me.TextBox175)
        Me.GroupBox9.Controls.Add(Me.Label671)
        Me.GroupBox9.Controls.Add(Me.RadioButton173)
        Me.GroupBox9.Controls.Add(Me.Label433)
        Me.GroupBox9.Controls.Add(Me.ComboBox26)
        Me.GroupBox9.Controls.Add(Me.RadioButton150)
        Me.GroupBox9.Controls.Add(Me.RadioButton149)
        Me.GroupBox9.Controls.Add(Me.RadioButton138)
        Me.GroupBox9.Controls.Add(Me.RadioButton137)
        Me.GroupBox9.Location = New System.Drawing.Point(20, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(311, 139)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "分割設置"
        '
        'Label672
        '
        Me.Label672.AutoSize = True
        Me.Label672.ForeColor = System.Drawing.Color.Red
        Me.Label672.Location = New System.Drawing.Point(81, 116)
        Me.Label672.Name = "Label672"
        Me.Label672.Size = New System.Drawing.Size(125, 12)
        Me.Label672.TabIndex = 13
        Me.Label672.Text = "噹前為無委號的分解"
        '
        'TextBox175
        '
        Me.TextBox175.AllowDrop = True
        Me.TextBox175.Location = New System.Drawing.Point(83, 88)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(222, 21)
        Me.TextBox175.TabIndex = 12
        '
        'Label671
        '
        Me.Label671.AutoSize = True
        Me.Label671.Location = New System.Drawing.Point(6, 92)
        Me.Label671.Name = "Label671"
        Me.Label671.Size = New System.Drawing.Size(77, 12)
        Me.Label671.TabIndex = 11
        Me.Label671.Text = "保留百分比%"
        '
        'RadioButton173
        '
        Me.RadioButton173.AutoSize = True
        Me.RadioButton173.Location = New System.Drawing.Point(6, 66)
        Me.RadioButton173.Name = "RadioButton173"
        Me.RadioButton173.Size = New System.Drawing.Size(293, 16)
        Me.RadioButton173.TabIndex = 9
        Me.RadioButton173.TabStop = True
        Me.RadioButton173.Text = "全部數據結合之保留加流水一定百分比延升"
        Me.RadioButton173.UseVisualStyleBackColor = True
        '
        'Label433
        '
        Me.Label433.AutoSize = True
        Me.Label433.Location = New System.Drawing.Point(167, 23)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(47, 12)
        Me.Label433.TabIndex = 7
        Me.Label433.Text = "類型選择"
        '
        'ComboBox26
        '
        Me.ComboBox26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Location = New System.Drawing.Point(214, 19)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(85, 20)
        Me.ComboBox26.TabIndex = 6
        '
        'RadioButton150
        '
        Me.RadioButton150.AutoSize = True
        Me.RadioButton150.Location = New System.Drawing.Point(172, 44)
        Me.RadioButton150.Name = "RadioButton150"
        Me.RadioButton150.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton150.TabIndex = 5
        Me.RadioButton150.Text = "全部分割"
        Me.RadioButton150.UseVisualStyleBackColor = True
        Me.RadioButton150.Visible = False
        '
        'RadioButton149
        '
        Me.RadioButton149.AutoSize = True
        Me.RadioButton149.Location = New System.Drawing.Point(89, 44)
        Me.RadioButton149.Name = "RadioButton149"
        Me.RadioButton149.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton149.TabIndex = 4
        Me.RadioButton149.Text = "智            能"
        Me.RadioButton149.UseVisualStyleBackColor = True
        Me.RadioButton149.Visible = False
        '
        'RadioButton138
        '
        Me.RadioButton138.AutoSize = True
        Me.RadioButton138.Location = New System.Drawing.Point(6, 22)
        Me.RadioButton138.Name = "RadioButton138"
        Me.RadioButton138.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton138.TabIndex = 1
        Me.RadioButton138.Text = "和值獨碰"
        Me.RadioButton138.UseVisualStyleBackColor = True
        '
        'RadioButton137
        '
        Me.RadioButton137.AutoSize = True
        Me.RadioButton137.Location = New System.Drawing.Point(6, 44)
        Me.RadioButton137.Name = "RadioButton137"
        Me.RadioButton137.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton137.TabIndex = 2
        Me.RadioButton137.Text = "横向組碼"
        Me.RadioButton137.UseVisualStyleBackColor = True
        Me.RadioButton137.Visible = False
        '
        'Button196
        '
        Me.Button196.Location = New System.Drawing.Point(185, 179)
        Me.Button196.Name = "Button196"
        Me.Button196.Size = New System.Drawing.Size(90, 23)
        Me.Button196.TabIndex = 2
        Me.Button196.Text = "刪除"
        Me.Button196.UseVisualStyleBackColor = True
        '
        'Button201
        '
        Me.Button201.Location = New System.Drawing.Point(185, 208)
        Me.Button201.Name = "Button201"
        Me.Button201.Size = New System.Drawing.Size(90, 23)
        Me.Button201.TabIndex = 3
        Me.Button201.Text = "反選刪除"
        Me.Button201.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.dgv奖号)
        Me.GroupBox10.Location = New System.Drawing.Point(22, 155)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(160, 411)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "條件組"
        '
        'dgv奖号
        '
        Me.dgv奖号.AllowUserToAddRows = False
        Me.dgv奖号.AllowUserToResizeRows = False
        Me.dgv奖号.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv奖号.BackgroundColor = System.Drawing.Color.White
        Me.dgv奖号.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv奖号.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn30, Me.Column9})
        Me.dgv奖号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv奖号.Location = New System.Drawing.Point(3, 17)
        Me.dgv奖号.Name = "dgv奖号"
        Me.dgv奖号.ReadOnly = True
        Me.dgv奖号.RowHeadersVisible = False
        Me.dgv奖号.RowTemplate.Height = 23
        Me.dgv奖号.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv奖号.Size = New System.Drawing.Size(154, 391)
        Me.dgv奖号.TabIndex = 0
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn30.HeaderText = "注號"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn30.Width = 35
        '
        'Column9
        '
        Me.Column9.HeaderText = "條件"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Button202
        '
        Me.Button202.Location = New System.Drawing.Point(185, 237)
        Me.Button202.Name = "Button202"
        Me.Button202.Size = New System.Drawing.Size(90, 23)
        Me.Button202.TabIndex = 4
        Me.Button202.Text = "清空"
        Me.Button202.UseVisualStyleBackColor = True
        '
        'CheckBox165
        '
        Me.CheckBox165.AutoSize = True
        Me.CheckBox165.Location = New System.Drawing.Point(185, 157)
        Me.CheckBox165.Name = "CheckBox165"
        Me.CheckBox165.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox165.TabIndex = 5
        Me.CheckBox165.Text = "全選除去"
        Me.CheckBox165.UseVisualStyleBackColor = True
        '
        'TabPage32
        '
        Me.TabPage32.Controls.Add(Me.Panel42)
        Me.TabPage32.Location = New System.Drawing.Point(4, 49)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage32.Size = New System.Drawing.Size(844, 577)
        Me.TabPage32.TabIndex = 16
        Me.TabPage32.Text = "分解"
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'Panel42
        '
        Me.Panel42.Controls.Add(Me.Button458)
        Me.Panel42.Controls.Add(Me.Label530)
        Me.Panel42.Controls.Add(Me.Button452)
        Me.Panel42.Controls.Add(Me.GroupBox133)
        Me.Panel42.Controls.Add(Me.Button449)
        Me.Panel42.Controls.Add(Me.GroupBox134)
        Me.Panel42.Controls.Add(Me.Button448)
        Me.Panel42.Controls.Add(Me.GroupBox135)
        Me.Panel42.Controls.Add(Me.Button447)
        Me.Panel42.Controls.Add(Me.GroupBox136)
        Me.Panel42.Controls.Add(Me.GroupBox137)
        Me.Panel42.Controls.Add(Me.Button444)
        Me.Panel42.Controls.Add(Me.Button445)
        Me.Panel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel42.Location = New System.Drawing.Point(3, 3)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(838, 571)
        Me.Panel42.TabIndex = 40
        '
        'Button458
        '
        Me.Button458.Location = New System.Drawing.Point(375, 349)
        Me.Button458.Name = "Button458"
        Me.Button458.Size = New System.Drawing.Size(75, 23)
        Me.Button458.TabIndex = 31
        Me.Button458.Text = "一鍵分解"
        Me.Button458.UseVisualStyleBackColor = True
        '
        'Label530
        '
        Me.Label530.AutoSize = True
        Me.Label530.ForeColor = System.Drawing.Color.Red
        Me.Label530.Location = New System.Drawing.Point(4, 529)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(173, 12)
        Me.Label530.TabIndex = 30
        Me.Label530.Text = "设置分割条件可一鍵分解為多组"
        '
        'Button452
        '
        Me.Button452.Location = New System.Drawing.Point(375, 462)
        Me.Button452.Name = "Button452"
        Me.Button452.Size = New System.Drawing.Size(75, 23)
        Me.Button452.TabIndex = 29
        Me.Button452.Text = "显示過滤"
        Me.Button452.UseVisualStyleBackColor = True
        Me.Button452.Visible = False
        '
        'GroupBox133
        '
        Me.GroupBox133.Controls.Add(Me.Label439)
        Me.GroupBox133.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox133.Name = "GroupBox133"
        Me.GroupBox133.Size = New System.Drawing.Size(223, 137)
        Me.GroupBox133.TabIndex = 1
        Me.GroupBox133.TabStop = False
        Me.GroupBox133.Text = "秘密武器"
        '
        'Label439
        '
        Me.Label439.AutoSize = True
        Me.Label439.Location = New System.Drawing.Point(16, 53)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(83, 12)
        Me.Label439.TabIndex = 0
        Me.Label439.Text = "本行业不公开"
        '
        'Button449
        '
        Me.Button449.Location = New System.Drawing.Point(375, 378)
        Me.Button449.Name = "Button449"
        Me.Button449.Size = New System.Drawing.Size(75, 23)
        Me.Button449.TabIndex = 28
        Me.Button449.Text = "一鍵分解"
        Me.Button449.UseVisualStyleBackColor = True
        '
        'GroupBox134
        '
        Me.GroupBox134.Controls.Add(Me.TextBox147)
        Me.GroupBox134.Controls.Add(Me.Label534)
        Me.GroupBox134.Controls.Add(Me.CheckBox147)
        Me.GroupBox134.Controls.Add(Me.NumericUpDown298)
        Me.GroupBox134.Controls.Add(Me.TextBox140)
        Me.GroupBox134.Controls.Add(Me.NumericUpDown297)
        Me.GroupBox134.Controls.Add(Me.Label532)
        Me.GroupBox134.Controls.Add(Me.Label531)
        Me.GroupBox134.Controls.Add(Me.TextBox144)
        Me.GroupBox134.Controls.Add(Me.Label535)
        Me.GroupBox134.Controls.Add(Me.TextBox145)
        Me.GroupBox134.Controls.Add(Me.TextBox143)
        Me.GroupBox134.Controls.Add(Me.Label536)
        Me.GroupBox134.Controls.Add(Me.Label537)
        Me.GroupBox134.Controls.Add(Me.数据尾部)
        Me.GroupBox134.Location = New System.Drawing.Point(237, 3)
        Me.GroupBox134.Name = "GroupBox134"
        Me.GroupBox134.Size = New System.Drawing.Size(584, 137)
        Me.GroupBox134.TabIndex = 2
        Me.GroupBox134.TabStop = False
        Me.GroupBox134.Text = "組排列"
        '
        '数据尾部
        '
        Me.数据尾部.Location = New System.Drawing.Point(391, 19)
        Me.数据尾部.Name = "数据尾部"
        Me.数据尾部.Size = New System.Drawing.Size(79, 21)
        Me.数据尾部.TabIndex = 77
        '
        'TextBox147
        '
        Me.TextBox147.Location = New System.Drawing.Point(95, 82)
        Me.TextBox147.Multiline = True
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(397, 49)
        Me.TextBox147.TabIndex = 76
        '
        'Label534
        '
        Me.Label534.AutoSize = True
        Me.Label534.Location = New System.Drawing.Point(42, 86)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(53, 12)
        Me.Label534.TabIndex = 75
        Me.Label534.Text = "生成位置"
        '
        'CheckBox147
        '
        Me.CheckBox147.AutoSize = True
        Me.CheckBox147.Location = New System.Drawing.Point(164, 21)
        Me.CheckBox147.Name = "CheckBox147"
        Me.CheckBox147.Size = New System.Drawing.Size(102, 16)
        Me.CheckBox147.TabIndex = 74
        Me.CheckBox147.Text = "砍方案(無委號)"
        Me.CheckBox147.UseVisualStyleBackColor = True
        '
        'NumericUpDown298
        '
        Me.NumericUpDown298.Location = New System.Drawing.Point(266, 19)
        Me.NumericUpDown298.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown298.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown298.Name = "NumericUpDown298"
        Me.NumericUpDown298.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown298.TabIndex = 71
        Me.NumericUpDown298.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TextBox140
        '
        Me.TextBox140.Location = New System.Drawing.Point(95, 50)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(104, 21)
        Me.TextBox140.TabIndex = 69
        '
        'NumericUpDown297
        '
        Me.NumericUpDown297.Location = New System.Drawing.Point(95, 19)
        Me.NumericUpDown297.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown297.Name = "NumericUpDown297"
        Me.NumericUpDown297.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown297.TabIndex = 20
        Me.NumericUpDown297.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label532
        '
        Me.Label532.AutoSize = True
        Me.Label532.Location = New System.Drawing.Point(30, 54)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(65, 12)
        Me.Label532.TabIndex = 68
        Me.Label532.Text = "組選颗粒度"
        '
        'Label531
        '
        Me.Label531.AutoSize = True
        Me.Label531.Location = New System.Drawing.Point(36, 23)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(59, 12)
        Me.Label531.TabIndex = 19
        Me.Label531.Text = "組排列組"
        '
        'TextBox144
        '
        Me.TextBox144.Location = New System.Drawing.Point(322, 50)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(28, 21)
        Me.TextBox144.TabIndex = 61
        '
        'Label535
        '
        Me.Label535.AutoSize = True
        Me.Label535.Location = New System.Drawing.Point(350, 54)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(41, 12)
        Me.Label535.TabIndex = 62
        Me.Label535.Text = "--最多"
        '
        'TextBox145
        '
        Me.TextBox145.Location = New System.Drawing.Point(253, 50)
        Me.TextBox145.Name = "TextBox145"
    End Sub

End Class
