Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label241.Text = "～"
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label242.Location = New System.Drawing.Point(288, 32)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(11, 12)
        Me.Label242.TabIndex = 54
        Me.Label242.Text = "～"
        '
        'NumericUpDown173
        '
        Me.NumericUpDown173.Location = New System.Drawing.Point(60, 28)
        Me.NumericUpDown173.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown173.Name = "NumericUpDown173"
        Me.NumericUpDown173.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown173.TabIndex = 51
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label243.Location = New System.Drawing.Point(187, 32)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(47, 12)
        Me.Label243.TabIndex = 53
        Me.Label243.Text = "两码差"
        '
        'NumericUpDown174
        '
        Me.NumericUpDown174.Location = New System.Drawing.Point(125, 28)
        Me.NumericUpDown174.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown174.Name = "NumericUpDown174"
        Me.NumericUpDown174.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown174.TabIndex = 52
        '
        'Button427
        '
        Me.Button427.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button427.Location = New System.Drawing.Point(297, 231)
        Me.Button427.Name = "Button427"
        Me.Button427.Size = New System.Drawing.Size(65, 36)
        Me.Button427.TabIndex = 95
        Me.Button427.Text = "恢复默认"
        Me.Button427.UseVisualStyleBackColor = True
        '
        'Button187
        '
        Me.Button187.Location = New System.Drawing.Point(297, 315)
        Me.Button187.Name = "Button187"
        Me.Button187.Size = New System.Drawing.Size(65, 36)
        Me.Button187.TabIndex = 94
        Me.Button187.Text = "直选缩水"
        Me.Button187.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button74.Location = New System.Drawing.Point(297, 273)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(65, 36)
        Me.Button74.TabIndex = 93
        Me.Button74.Text = "删除指定"
        Me.Button74.UseVisualStyleBackColor = True
        '
        'CheckBox88
        '
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.Location = New System.Drawing.Point(101, 362)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox88.TabIndex = 48
        Me.CheckBox88.Text = "隐藏"
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'CheckBox89
        '
        Me.CheckBox89.AutoSize = True
        Me.CheckBox89.Location = New System.Drawing.Point(149, 362)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox89.TabIndex = 47
        Me.CheckBox89.Text = StringResources.StringTable.GetString(1146)
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'ComboBox34
        '
        Me.ComboBox34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Items.AddRange(New Object() {"0", "1", "2", "3", StringResources.StringTable.GetString(2660), StringResources.StringTable.GetString(2668), StringResources.StringTable.GetString(2676), StringResources.StringTable.GetString(2684), StringResources.StringTable.GetString(2692), StringResources.StringTable.GetString(2700), StringResources.StringTable.GetString(2708), StringResources.StringTable.GetString(2718), StringResources.StringTable.GetString(2728), StringResources.StringTable.GetString(2738)})
        Me.ComboBox34.Location = New System.Drawing.Point(137, 30)
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(90, 20)
        Me.ComboBox34.TabIndex = 42
        Me.ComboBox34.Tag = "直3和值"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label153.Location = New System.Drawing.Point(120, 34)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(17, 12)
        Me.Label153.TabIndex = 41
        Me.Label153.Text = "或"
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox90.Location = New System.Drawing.Point(48, 30)
        Me.TextBox90.Multiline = True
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(72, 21)
        Me.TextBox90.TabIndex = 28
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(7, 34)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(41, 12)
        Me.Label155.TabIndex = 27
        Me.Label155.Text = "和值差"
        '
        'Button128
        '
        Me.Button128.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button128.Location = New System.Drawing.Point(297, 189)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(65, 36)
        Me.Button128.TabIndex = 12
        Me.Button128.Text = "排除冠亚"
        Me.Button128.UseVisualStyleBackColor = True
        '
        'dgv多组两码差不进位
        '
        Me.dgv多组两码差不进位.AllowUserToAddRows = False
        Me.dgv多组两码差不进位.AllowUserToDeleteRows = False
        Me.dgv多组两码差不进位.AllowUserToResizeColumns = False
        Me.dgv多组两码差不进位.AllowUserToResizeRows = False
        Me.dgv多组两码差不进位.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码差不进位.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.dgv多组两码差不进位.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码差不进位.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewCheckBoxColumn12})
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组两码差不进位.DefaultCellStyle = DataGridViewCellStyle38
        Me.dgv多组两码差不进位.EnableHeadersVisualStyles = False
        Me.dgv多组两码差不进位.Location = New System.Drawing.Point(6, 63)
        Me.dgv多组两码差不进位.Name = "dgv多组两码差不进位"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码差不进位.RowHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.dgv多组两码差不进位.RowHeadersVisible = False
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组两码差不进位.RowsDefaultCellStyle = DataGridViewCellStyle40
        Me.dgv多组两码差不进位.RowTemplate.Height = 18
        Me.dgv多组两码差不进位.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码差不进位.Size = New System.Drawing.Size(287, 293)
        Me.dgv多组两码差不进位.TabIndex = 11
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn38.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn38.HeaderText = "和值差"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn39.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn39.HeaderText = "组选个数"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn12
        '
        Me.DataGridViewCheckBoxColumn12.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn12.HeaderText = StringResources.StringTable.GetString(1146)
        Me.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        Me.DataGridViewCheckBoxColumn12.Width = 50
        '
        'Button129
        '
        Me.Button129.Location = New System.Drawing.Point(297, 147)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(65, 36)
        Me.Button129.TabIndex = 3
        Me.Button129.Text = "添加按钮"
        Me.Button129.UseVisualStyleBackColor = True
        '
        'Button130
        '
        Me.Button130.Location = New System.Drawing.Point(297, 105)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(65, 36)
        Me.Button130.TabIndex = 2
        Me.Button130.Text = "删除按钮"
        Me.Button130.UseVisualStyleBackColor = True
        '
        'Button131
        '
        Me.Button131.Location = New System.Drawing.Point(297, 63)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(65, 36)
        Me.Button131.TabIndex = 1
        Me.Button131.Text = "排 除"
        Me.Button131.UseVisualStyleBackColor = True
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.CheckBox19)
        Me.GroupBox42.Controls.Add(Me.Panel21)
        Me.GroupBox42.Controls.Add(Me.Button428)
        Me.GroupBox42.Controls.Add(Me.Button188)
        Me.GroupBox42.Controls.Add(Me.Button166)
        Me.GroupBox42.Controls.Add(Me.CheckBox91)
        Me.GroupBox42.Controls.Add(Me.CheckBox92)
        Me.GroupBox42.Controls.Add(Me.ComboBox36)
        Me.GroupBox42.Controls.Add(Me.Label160)
        Me.GroupBox42.Controls.Add(Me.TextBox91)
        Me.GroupBox42.Controls.Add(Me.Label162)
        Me.GroupBox42.Controls.Add(Me.Button132)
        Me.GroupBox42.Controls.Add(Me.dgv多组两码差进位)
        Me.GroupBox42.Controls.Add(Me.Button133)
        Me.GroupBox42.Controls.Add(Me.Button134)
        Me.GroupBox42.Controls.Add(Me.Button135)
        Me.GroupBox42.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox42.Location = New System.Drawing.Point(383, 3)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(367, 475)
        Me.GroupBox42.TabIndex = 53
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = StringResources.StringTable.GetString(15974)
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(197, 362)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox19.TabIndex = 99
        Me.CheckBox19.Text = "顺序"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.Panel22)
        Me.Panel21.Controls.Add(Me.Panel23)
        Me.Panel21.Location = New System.Drawing.Point(4, 381)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(360, 88)
        Me.Panel21.TabIndex = 98
        Me.Panel21.Tag = "直3组合"
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.NumericUpDown34)
        Me.Panel22.Controls.Add(Me.Label151)
        Me.Panel22.Controls.Add(Me.Label152)
        Me.Panel22.Controls.Add(Me.NumericUpDown35)
        Me.Panel22.Controls.Add(Me.NumericUpDown38)
        Me.Panel22.Controls.Add(Me.NumericUpDown39)
        Me.Panel22.Controls.Add(Me.Label154)
        Me.Panel22.Controls.Add(Me.Label156)
        Me.Panel22.Controls.Add(Me.Label244)
        Me.Panel22.Controls.Add(Me.NumericUpDown175)
        Me.Panel22.Controls.Add(Me.NumericUpDown176)
        Me.Panel22.Controls.Add(Me.Label245)
        Me.Panel22.Controls.Add(Me.Label246)
        Me.Panel22.Controls.Add(Me.Label247)
        Me.Panel22.Controls.Add(Me.NumericUpDown177)
        Me.Panel22.Controls.Add(Me.NumericUpDown178)
        Me.Panel22.Controls.Add(Me.NumericUpDown179)
        Me.Panel22.Controls.Add(Me.Label248)
        Me.Panel22.Controls.Add(Me.NumericUpDown180)
        Me.Panel22.Controls.Add(Me.NumericUpDown181)
        Me.Panel22.Controls.Add(Me.NumericUpDown182)
        Me.Panel22.Controls.Add(Me.Label249)
        Me.Panel22.Controls.Add(Me.Label250)
        Me.Panel22.Controls.Add(Me.Label251)
        Me.Panel22.Location = New System.Drawing.Point(1, 3)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(355, 78)
        Me.Panel22.TabIndex = 35
        Me.Panel22.Tag = "直3和值+跨度"
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.Location = New System.Drawing.Point(298, 51)
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown34.TabIndex = 64
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label151.Location = New System.Drawing.Point(2, 7)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(59, 12)
        Me.Label151.TabIndex = 17
        Me.Label151.Text = "组合和值"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label152.Location = New System.Drawing.Point(115, 7)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(11, 12)
        Me.Label152.TabIndex = 32
        Me.Label152.Text = "～"
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.Location = New System.Drawing.Point(233, 51)
        Me.NumericUpDown35.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown35.TabIndex = 63
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.Location = New System.Drawing.Point(61, 3)
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown38.TabIndex = 37
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.Location = New System.Drawing.Point(126, 3)
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown39.TabIndex = 38
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label154.Location = New System.Drawing.Point(180, 7)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(53, 12)
        Me.Label154.TabIndex = 39
        Me.Label154.Text = "组选跨度"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label156.Location = New System.Drawing.Point(287, 55)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(11, 12)
        Me.Label156.TabIndex = 62
        Me.Label156.Text = "～"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label244.Location = New System.Drawing.Point(287, 7)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(11, 12)
        Me.Label244.TabIndex = 40
        Me.Label244.Text = "～"
        '
        'NumericUpDown175
        '
        Me.NumericUpDown175.Location = New System.Drawing.Point(233, 3)
        Me.NumericUpDown175.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown175.Name = "NumericUpDown175"
        Me.NumericUpDown175.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown175.TabIndex = 41
        '
        'NumericUpDown176
        '
        Me.NumericUpDown176.Location = New System.Drawing.Point(298, 3)
        Me.NumericUpDown176.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown176.Name = "NumericUpDown176"
        Me.NumericUpDown176.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown176.TabIndex = 42
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label245.Location = New System.Drawing.Point(8, 31)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(53, 12)
        Me.Label245.TabIndex = 49
        Me.Label245.Text = "组选和值"
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label246.Location = New System.Drawing.Point(186, 55)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(47, 12)
        Me.Label246.TabIndex = 61
        Me.Label246.Text = StringResources.StringTable.GetString(7308)
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label247.Location = New System.Drawing.Point(115, 31)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(11, 12)
        Me.Label247.TabIndex = 50
        Me.Label247.Text = "～"
        '
        'NumericUpDown177
        '
        Me.NumericUpDown177.Location = New System.Drawing.Point(61, 27)
        Me.NumericUpDown177.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown177.Name = "NumericUpDown177"
        Me.NumericUpDown177.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown177.TabIndex = 51
        '
        'NumericUpDown178
        '
        Me.NumericUpDown178.Location = New System.Drawing.Point(126, 27)
        Me.NumericUpDown178.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown178.Name = "NumericUpDown178"
        Me.NumericUpDown178.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown178.TabIndex = 52
        '
        'NumericUpDown179
        '
        Me.NumericUpDown179.Location = New System.Drawing.Point(126, 51)
        Me.NumericUpDown179.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown179.Name = "NumericUpDown179"
        Me.NumericUpDown179.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown179.TabIndex = 60
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label248.Location = New System.Drawing.Point(180, 31)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(53, 12)
        Me.Label248.TabIndex = 53
        Me.Label248.Text = "组选奇偶"
        '
        'NumericUpDown180
        '
        Me.NumericUpDown180.Location = New System.Drawing.Point(298, 27)
        Me.NumericUpDown180.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown180.Name = "NumericUpDown180"
        Me.NumericUpDown180.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown180.TabIndex = 56
        '
        'NumericUpDown181
        '
        Me.NumericUpDown181.Location = New System.Drawing.Point(61, 51)
        Me.NumericUpDown181.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown181.Name = "NumericUpDown181"
        Me.NumericUpDown181.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown181.TabIndex = 59
        '
        'NumericUpDown182
        '
        Me.NumericUpDown182.Location = New System.Drawing.Point(233, 27)
        Me.NumericUpDown182.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown182.Name = "NumericUpDown182"
        Me.NumericUpDown182.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown182.TabIndex = 55
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label249.Location = New System.Drawing.Point(287, 31)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(11, 12)
        Me.Label249.TabIndex = 54
        Me.Label249.Text = "～"
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label250.Location = New System.Drawing.Point(8, 55)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(53, 12)
        Me.Label250.TabIndex = 57
        Me.Label250.Text = "跨度差值"
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label251.Location = New System.Drawing.Point(115, 55)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(11, 12)
        Me.Label251.TabIndex = 58
        Me.Label251.Text = "～"
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.Label252)
        Me.Panel23.Controls.Add(Me.Label253)
        Me.Panel23.Controls.Add(Me.NumericUpDown183)
        Me.Panel23.Controls.Add(Me.NumericUpDown184)
        Me.Panel23.Controls.Add(Me.Label254)
        Me.Panel23.Controls.Add(Me.Label255)
        Me.Panel23.Controls.Add(Me.NumericUpDown185)
        Me.Panel23.Controls.Add(Me.NumericUpDown186)
        Me.Panel23.Controls.Add(Me.NumericUpDown187)
        Me.Panel23.Controls.Add(Me.Label256)
        Me.Panel23.Controls.Add(Me.NumericUpDown188)
        Me.Panel23.Controls.Add(Me.Label257)
        Me.Panel23.Controls.Add(Me.Label258)
        Me.Panel23.Controls.Add(Me.NumericUpDown189)
        Me.Panel23.Controls.Add(Me.Label259)
        Me.Panel23.Controls.Add(Me.NumericUpDown190)
        Me.Panel23.Location = New System.Drawing.Point(2, 3)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(355, 55)
        Me.Panel23.TabIndex = 34
        Me.Panel23.Tag = "直3号码"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label252.Location = New System.Drawing.Point(7, 8)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(53, 12)
        Me.Label252.TabIndex = 17
        Me.Label252.Text = "第一码"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label253.Location = New System.Drawing.Point(114, 8)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(11, 12)
        Me.Label253.TabIndex = 32
        Me.Label253.Text = "～"
        '
        'NumericUpDown183
        '
        Me.NumericUpDown183.Location = New System.Drawing.Point(60, 4)
        Me.NumericUpDown183.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown183.Name = "NumericUpDown183"
        Me.NumericUpDown183.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown183.TabIndex = 37
        '
        'NumericUpDown184
        '
        Me.NumericUpDown184.Location = New System.Drawing.Point(125, 4)
        Me.NumericUpDown184.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown184.Name = "NumericUpDown184"
        Me.NumericUpDown184.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown184.TabIndex = 38
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label254.Location = New System.Drawing.Point(181, 8)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(53, 12)
        Me.Label254.TabIndex = 39
        Me.Label254.Text = "第三码"
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label255.Location = New System.Drawing.Point(288, 8)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(11, 12)
        Me.Label255.TabIndex = 40
        Me.Label255.Text = "～"
        '
        'NumericUpDown185
        '
        Me.NumericUpDown185.Location = New System.Drawing.Point(234, 4)
        Me.NumericUpDown185.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown185.Name = "NumericUpDown185"
        Me.NumericUpDown185.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown185.TabIndex = 41
        '
        'NumericUpDown186
        '
        Me.NumericUpDown186.Location = New System.Drawing.Point(299, 4)
        Me.NumericUpDown186.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown186.Name = "NumericUpDown186"
        Me.NumericUpDown186.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown186.TabIndex = 42
        '
        'NumericUpDown187
        '
        Me.NumericUpDown187.Location = New System.Drawing.Point(299, 28)
        Me.NumericUpDown187.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown187.Name = "NumericUpDown187"
        Me.NumericUpDown187.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown187.TabIndex = 56
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label256.Location = New System.Drawing.Point(13, 32)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(47, 12)
        Me.Label256.TabIndex = 49
        Me.Label256.Text = "出号数"
        '
        'NumericUpDown188
        '
        Me.NumericUpDown188.Location = New System.Drawing.Point(234, 28)
        Me.NumericUpDown188.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown188.Name = "NumericUpDown188"
        Me.NumericUpDown188.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown188.TabIndex = 55
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label257.Location = New System.Drawing.Point(114, 32)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(11, 12)
        Me.Label257.TabIndex = 50
        Me.Label257.Text = "～"
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label258.Location = New System.Drawing.Point(288, 32)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(11, 12)
        Me.Label258.TabIndex = 54
        Me.Label258.Text = "～"
        '
        'NumericUpDown189
        '
        Me.NumericUpDown189.Location = New System.Drawing.Point(60, 28)
        Me.NumericUpDown189.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown189.Name = "NumericUpDown189"
        Me.NumericUpDown189.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown189.TabIndex = 51
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label259.Location = New System.Drawing.Point(187, 32)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(47, 12)
        Me.Label259.TabIndex = 53
        Me.Label259.Text = "两码差"
        '
        'NumericUpDown190
        '
        Me.NumericUpDown190.Location = New System.Drawing.Point(125, 28)
        Me.NumericUpDown190.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown190.Name = "NumericUpDown190"
        Me.NumericUpDown190.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown190.TabIndex = 52
        '
        'Button428
        '
        Me.Button428.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button428.Location = New System.Drawing.Point(297, 231)
        Me.Button428.Name = "Button428"
        Me.Button428.Size = New System.Drawing.Size(65, 36)
        Me.Button428.TabIndex = 95
        Me.Button428.Text = "恢复默认"
        Me.Button428.UseVisualStyleBackColor = True
        '
        'Button188
        '
        Me.Button188.Location = New System.Drawing.Point(297, 315)
        Me.Button188.Name = "Button188"
        Me.Button188.Size = New System.Drawing.Size(65, 36)
        Me.Button188.TabIndex = 94
        Me.Button188.Text = "直选缩水"
        Me.Button188.UseVisualStyleBackColor = True
        '
        'Button166
        '
        Me.Button166.Font = New System.Drawing.Font("新宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button166.Location = New System.Drawing.Point(297, 273)
        Me.Button166.Name = "Button166"
        Me.Button166.Size = New System.Drawing.Size(65, 36)
    End Sub

End Class
