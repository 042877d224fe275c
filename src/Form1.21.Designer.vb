Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'NumericUpDown320
        '
        Me.NumericUpDown320.Name = StringResources.StringTable.GetString(46886)
        Me.NumericUpDown320.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown320.TabIndex = 59
        '
        'NumericUpDown321
        '
        Me.NumericUpDown321.Location = New System.Drawing.Point(233, 27)
        Me.NumericUpDown321.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown321.Name = StringResources.StringTable.GetString(46922)
        Me.NumericUpDown321.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown321.TabIndex = 55
        '
        'Label373
        '
        Me.Label373.AutoSize = True
        Me.Label373.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label373.Location = New System.Drawing.Point(287, 31)
        Me.Label373.Name = StringResources.StringTable.GetString(46958)
        Me.Label373.Size = New System.Drawing.Size(11, 12)
        Me.Label373.TabIndex = 54
        Me.Label373.Text = StringResources.StringTable.GetString(2348)
        '
        'Label374
        '
        Me.Label374.AutoSize = True
        Me.Label374.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label374.Location = New System.Drawing.Point(8, 55)
        Me.Label374.Name = StringResources.StringTable.GetString(46978)
        Me.Label374.Size = New System.Drawing.Size(53, 12)
        Me.Label374.TabIndex = 57
        Me.Label374.Text = StringResources.StringTable.GetString(7620)
        '
        'Label375
        '
        Me.Label375.AutoSize = True
        Me.Label375.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label375.Location = New System.Drawing.Point(115, 55)
        Me.Label375.Name = StringResources.StringTable.GetString(46998)
        Me.Label375.Size = New System.Drawing.Size(11, 12)
        Me.Label375.TabIndex = 58
        Me.Label375.Text = StringResources.StringTable.GetString(2348)
        '
        'Panel49
        '
        Me.Panel49.Controls.Add(Me.Label376)
        Me.Panel49.Controls.Add(Me.Label377)
        Me.Panel49.Controls.Add(Me.NumericUpDown322)
        Me.Panel49.Controls.Add(Me.NumericUpDown323)
        Me.Panel49.Controls.Add(Me.Label378)
        Me.Panel49.Controls.Add(Me.Label379)
        Me.Panel49.Controls.Add(Me.NumericUpDown324)
        Me.Panel49.Controls.Add(Me.NumericUpDown325)
        Me.Panel49.Controls.Add(Me.NumericUpDown326)
        Me.Panel49.Controls.Add(Me.Label380)
        Me.Panel49.Controls.Add(Me.NumericUpDown327)
        Me.Panel49.Controls.Add(Me.Label381)
        Me.Panel49.Controls.Add(Me.Label382)
        Me.Panel49.Controls.Add(Me.NumericUpDown328)
        Me.Panel49.Controls.Add(Me.Label383)
        Me.Panel49.Controls.Add(Me.NumericUpDown329)
        Me.Panel49.Location = New System.Drawing.Point(2, 3)
        Me.Panel49.Name = StringResources.StringTable.GetString(47018)
        Me.Panel49.Size = New System.Drawing.Size(355, 55)
        Me.Panel49.TabIndex = 34
        Me.Panel49.Tag = StringResources.StringTable.GetString(7668)
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label376.Location = New System.Drawing.Point(7, 8)
        Me.Label376.Name = StringResources.StringTable.GetString(47036)
        Me.Label376.Size = New System.Drawing.Size(53, 12)
        Me.Label376.TabIndex = 17
        Me.Label376.Text = StringResources.StringTable.GetString(1032)
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label377.Location = New System.Drawing.Point(114, 8)
        Me.Label377.Name = StringResources.StringTable.GetString(47056)
        Me.Label377.Size = New System.Drawing.Size(11, 12)
        Me.Label377.TabIndex = 32
        Me.Label377.Text = StringResources.StringTable.GetString(2348)
        '
        'NumericUpDown322
        '
        Me.NumericUpDown322.Location = New System.Drawing.Point(60, 4)
        Me.NumericUpDown322.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown322.Name = StringResources.StringTable.GetString(47076)
        Me.NumericUpDown322.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown322.TabIndex = 37
        '
        'NumericUpDown323
        '
        Me.NumericUpDown323.Location = New System.Drawing.Point(125, 4)
        Me.NumericUpDown323.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown323.Name = StringResources.StringTable.GetString(47112)
        Me.NumericUpDown323.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown323.TabIndex = 38
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.Label378.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label378.Location = New System.Drawing.Point(181, 8)
        Me.Label378.Name = StringResources.StringTable.GetString(47148)
        Me.Label378.Size = New System.Drawing.Size(53, 12)
        Me.Label378.TabIndex = 39
        Me.Label378.Text = StringResources.StringTable.GetString(7796)
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label379.Location = New System.Drawing.Point(288, 8)
        Me.Label379.Name = StringResources.StringTable.GetString(47168)
        Me.Label379.Size = New System.Drawing.Size(11, 12)
        Me.Label379.TabIndex = 40
        Me.Label379.Text = StringResources.StringTable.GetString(2348)
        '
        'NumericUpDown324
        '
        Me.NumericUpDown324.Location = New System.Drawing.Point(234, 4)
        Me.NumericUpDown324.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown324.Name = StringResources.StringTable.GetString(47188)
        Me.NumericUpDown324.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown324.TabIndex = 41
        '
        'NumericUpDown325
        '
        Me.NumericUpDown325.Location = New System.Drawing.Point(299, 4)
        Me.NumericUpDown325.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown325.Name = StringResources.StringTable.GetString(47224)
        Me.NumericUpDown325.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown325.TabIndex = 42
        '
        'NumericUpDown326
        '
        Me.NumericUpDown326.Location = New System.Drawing.Point(299, 28)
        Me.NumericUpDown326.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown326.Name = StringResources.StringTable.GetString(47260)
        Me.NumericUpDown326.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown326.TabIndex = 56
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label380.Location = New System.Drawing.Point(13, 32)
        Me.Label380.Name = StringResources.StringTable.GetString(47296)
        Me.Label380.Size = New System.Drawing.Size(47, 12)
        Me.Label380.TabIndex = 49
        Me.Label380.Text = StringResources.StringTable.GetString(7946)
        '
        'NumericUpDown327
        '
        Me.NumericUpDown327.Location = New System.Drawing.Point(234, 28)
        Me.NumericUpDown327.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown327.Name = StringResources.StringTable.GetString(47316)
        Me.NumericUpDown327.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown327.TabIndex = 55
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label381.Location = New System.Drawing.Point(114, 32)
        Me.Label381.Name = StringResources.StringTable.GetString(47352)
        Me.Label381.Size = New System.Drawing.Size(11, 12)
        Me.Label381.TabIndex = 50
        Me.Label381.Text = StringResources.StringTable.GetString(2348)
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label382.Location = New System.Drawing.Point(288, 32)
        Me.Label382.Name = StringResources.StringTable.GetString(47372)
        Me.Label382.Size = New System.Drawing.Size(11, 12)
        Me.Label382.TabIndex = 54
        Me.Label382.Text = StringResources.StringTable.GetString(2348)
        '
        'NumericUpDown328
        '
        Me.NumericUpDown328.Location = New System.Drawing.Point(60, 28)
        Me.NumericUpDown328.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown328.Name = StringResources.StringTable.GetString(47392)
        Me.NumericUpDown328.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown328.TabIndex = 51
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label383.Location = New System.Drawing.Point(187, 32)
        Me.Label383.Name = StringResources.StringTable.GetString(47428)
        Me.Label383.Size = New System.Drawing.Size(47, 12)
        Me.Label383.TabIndex = 53
        Me.Label383.Text = StringResources.StringTable.GetString(8080)
        '
        'NumericUpDown329
        '
        Me.NumericUpDown329.Location = New System.Drawing.Point(125, 28)
        Me.NumericUpDown329.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown329.Name = StringResources.StringTable.GetString(47448)
        Me.NumericUpDown329.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown329.TabIndex = 52
        '
        'Button440
        '
        Me.Button440.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button440.Location = New System.Drawing.Point(294, 234)
        Me.Button440.Name = StringResources.StringTable.GetString(47484)
        Me.Button440.Size = New System.Drawing.Size(65, 36)
        Me.Button440.TabIndex = 96
        Me.Button440.Text = StringResources.StringTable.GetString(2256)
        Me.Button440.UseVisualStyleBackColor = True
        '
        'Button200
        '
        Me.Button200.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button200.Location = New System.Drawing.Point(294, 328)
        Me.Button200.Name = StringResources.StringTable.GetString(47506)
        Me.Button200.Size = New System.Drawing.Size(65, 36)
        Me.Button200.TabIndex = 95
        Me.Button200.Text = StringResources.StringTable.GetString(2288)
        Me.Button200.UseVisualStyleBackColor = True
        '
        'Button177
        '
        Me.Button177.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button177.Location = New System.Drawing.Point(294, 281)
        Me.Button177.Name = StringResources.StringTable.GetString(47528)
        Me.Button177.Size = New System.Drawing.Size(65, 36)
        Me.Button177.TabIndex = 94
        Me.Button177.Text = StringResources.StringTable.GetString(2316)
        Me.Button177.UseVisualStyleBackColor = True
        '
        'ComboBox16
        '
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {StringResources.StringTable.GetString(2636), StringResources.StringTable.GetString(2642), StringResources.StringTable.GetString(2648), StringResources.StringTable.GetString(2654), StringResources.StringTable.GetString(2660), StringResources.StringTable.GetString(2668), StringResources.StringTable.GetString(2676), StringResources.StringTable.GetString(2684), StringResources.StringTable.GetString(2692), StringResources.StringTable.GetString(2700), StringResources.StringTable.GetString(2708), StringResources.StringTable.GetString(2718), StringResources.StringTable.GetString(2728), StringResources.StringTable.GetString(2738)})
        Me.ComboBox16.Location = New System.Drawing.Point(297, 18)
        Me.ComboBox16.Name = StringResources.StringTable.GetString(47550)
        Me.ComboBox16.Size = New System.Drawing.Size(60, 20)
        Me.ComboBox16.TabIndex = 68
        Me.ComboBox16.Tag = StringResources.StringTable.GetString(42426)
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label123.Location = New System.Drawing.Point(278, 22)
        Me.Label123.Name = StringResources.StringTable.GetString(47574)
        Me.Label123.Size = New System.Drawing.Size(17, 12)
        Me.Label123.TabIndex = 67
        Me.Label123.Text = StringResources.StringTable.GetString(42452)
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox70.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox70.Location = New System.Drawing.Point(183, 17)
        Me.TextBox70.Multiline = True
        Me.TextBox70.Name = StringResources.StringTable.GetString(47594)
        Me.TextBox70.Size = New System.Drawing.Size(63, 21)
        Me.TextBox70.TabIndex = 66
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label124.Location = New System.Drawing.Point(172, 21)
        Me.Label124.Name = StringResources.StringTable.GetString(47616)
        Me.Label124.Size = New System.Drawing.Size(11, 12)
        Me.Label124.TabIndex = 65
        Me.Label124.Text = StringResources.StringTable.GetString(2348)
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox71.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox71.Location = New System.Drawing.Point(109, 17)
        Me.TextBox71.Multiline = True
        Me.TextBox71.Name = StringResources.StringTable.GetString(47636)
        Me.TextBox71.Size = New System.Drawing.Size(63, 21)
        Me.TextBox71.TabIndex = 64
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label125.Location = New System.Drawing.Point(98, 21)
        Me.Label125.Name = StringResources.StringTable.GetString(47658)
        Me.Label125.Size = New System.Drawing.Size(11, 12)
        Me.Label125.TabIndex = 63
        Me.Label125.Text = StringResources.StringTable.GetString(2348)
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox72.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox72.Location = New System.Drawing.Point(35, 17)
        Me.TextBox72.Multiline = True
        Me.TextBox72.Name = StringResources.StringTable.GetString(47678)
        Me.TextBox72.Size = New System.Drawing.Size(63, 21)
        Me.TextBox72.TabIndex = 62
        '
        'CheckBox115
        '
        Me.CheckBox115.AutoSize = True
        Me.CheckBox115.Location = New System.Drawing.Point(135, 365)
        Me.CheckBox115.Name = StringResources.StringTable.GetString(47700)
        Me.CheckBox115.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox115.TabIndex = 56
        Me.CheckBox115.Text = StringResources.StringTable.GetString(2606)
        Me.CheckBox115.UseVisualStyleBackColor = True
        '
        'CheckBox116
        '
        Me.CheckBox116.AutoSize = True
        Me.CheckBox116.Location = New System.Drawing.Point(183, 365)
        Me.CheckBox116.Name = StringResources.StringTable.GetString(47726)
        Me.CheckBox116.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox116.TabIndex = 55
        Me.CheckBox116.Text = StringResources.StringTable.GetString(1146)
        Me.CheckBox116.UseVisualStyleBackColor = True
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label214.Location = New System.Drawing.Point(7, 21)
        Me.Label214.Name = StringResources.StringTable.GetString(47752)
        Me.Label214.Size = New System.Drawing.Size(29, 12)
        Me.Label214.TabIndex = 39
        Me.Label214.Text = StringResources.StringTable.GetString(47772)
        '
        'dgv多组两码积段组
        '
        Me.dgv多组两码积段组.AllowUserToAddRows = False
        Me.dgv多组两码积段组.AllowUserToDeleteRows = False
        Me.dgv多组两码积段组.AllowUserToResizeColumns = False
        Me.dgv多组两码积段组.AllowUserToResizeRows = False
        Me.dgv多组两码积段组.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgv多组两码积段组.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码积段组.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.dgv多组两码积段组.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码积段组.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn11, Me.DataGridViewCheckBoxColumn17})
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组两码积段组.DefaultCellStyle = DataGridViewCellStyle38
        Me.dgv多组两码积段组.EnableHeadersVisualStyles = False
        Me.dgv多组两码积段组.Location = New System.Drawing.Point(7, 44)
        Me.dgv多组两码积段组.Name = StringResources.StringTable.GetString(47780)
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码积段组.RowHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.dgv多组两码积段组.RowHeadersVisible = False
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组两码积段组.RowsDefaultCellStyle = DataGridViewCellStyle40
        Me.dgv多组两码积段组.RowTemplate.Height = 18
        Me.dgv多组两码积段组.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码积段组.Size = New System.Drawing.Size(280, 321)
        Me.dgv多组两码积段组.TabIndex = 37
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.FillWeight = 213.0571!
        Me.DataGridViewTextBoxColumn8.HeaderText = StringResources.StringTable.GetString(42426)
        Me.DataGridViewTextBoxColumn8.Name = StringResources.StringTable.GetString(47804)
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = StringResources.StringTable.GetString(42452)
        Me.DataGridViewTextBoxColumn11.Name = StringResources.StringTable.GetString(47860)
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn11.Width = 23
        '
        'DataGridViewCheckBoxColumn17
        '
        Me.DataGridViewCheckBoxColumn17.FillWeight = 11.57919!
        Me.DataGridViewCheckBoxColumn17.HeaderText = StringResources.StringTable.GetString(1146)
        Me.DataGridViewCheckBoxColumn17.Name = StringResources.StringTable.GetString(47918)
        Me.DataGridViewCheckBoxColumn17.Width = 35
        '
        'Button158
        '
        Me.Button158.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button158.Location = New System.Drawing.Point(294, 187)
        Me.Button158.Name = StringResources.StringTable.GetString(47978)
        Me.Button158.Size = New System.Drawing.Size(65, 36)
        Me.Button158.TabIndex = 12
        Me.Button158.Text = StringResources.StringTable.GetString(2462)
        Me.Button158.UseVisualStyleBackColor = True
        '
        'Button159
        '
        Me.Button159.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button159.Location = New System.Drawing.Point(294, 140)
        Me.Button159.Name = StringResources.StringTable.GetString(48000)
        Me.Button159.Size = New System.Drawing.Size(65, 36)
        Me.Button159.TabIndex = 3
        Me.Button159.Text = StringResources.StringTable.GetString(2490)
        Me.Button159.UseVisualStyleBackColor = True
        '
        'Button160
        '
        Me.Button160.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button160.Location = New System.Drawing.Point(294, 93)
        Me.Button160.Name = StringResources.StringTable.GetString(48022)
        Me.Button160.Size = New System.Drawing.Size(65, 36)
        Me.Button160.TabIndex = 2
        Me.Button160.Text = StringResources.StringTable.GetString(2518)
        Me.Button160.UseVisualStyleBackColor = True
        '
        'Button161
        '
        Me.Button161.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button161.Location = New System.Drawing.Point(294, 46)
        Me.Button161.Name = StringResources.StringTable.GetString(48044)
        Me.Button161.Size = New System.Drawing.Size(65, 36)
        Me.Button161.TabIndex = 1
        Me.Button161.Text = StringResources.StringTable.GetString(2546)
        Me.Button161.UseVisualStyleBackColor = True
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.GroupBox2)
        Me.TabPage23.Controls.Add(Me.GroupBox50)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = StringResources.StringTable.GetString(48066)
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(804, 484)
        Me.TabPage23.TabIndex = 2
        Me.TabPage23.Text = StringResources.StringTable.GetString(48088)
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel50)
        Me.GroupBox2.Controls.Add(Me.Button439)
        Me.GroupBox2.Controls.Add(Me.Button199)
        Me.GroupBox2.Controls.Add(Me.Button178)
        Me.GroupBox2.Controls.Add(Me.ComboBox50)
        Me.GroupBox2.Controls.Add(Me.Label126)
        Me.GroupBox2.Controls.Add(Me.TextBox73)
        Me.GroupBox2.Controls.Add(Me.Label192)
        Me.GroupBox2.Controls.Add(Me.TextBox74)
        Me.GroupBox2.Controls.Add(Me.Label193)
        Me.GroupBox2.Controls.Add(Me.TextBox87)
        Me.GroupBox2.Controls.Add(Me.CheckBox132)
        Me.GroupBox2.Controls.Add(Me.CheckBox133)
        Me.GroupBox2.Controls.Add(Me.Label206)
        Me.GroupBox2.Controls.Add(Me.dgv多组两码差进位段组)
        Me.GroupBox2.Controls.Add(Me.Button23)
        Me.GroupBox2.Controls.Add(Me.Button24)
        Me.GroupBox2.Controls.Add(Me.Button25)
        Me.GroupBox2.Controls.Add(Me.Button57)
        Me.GroupBox2.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(3, 5)
        Me.GroupBox2.Name = StringResources.StringTable.GetString(48108)
        Me.GroupBox2.Size = New System.Drawing.Size(365, 473)
        Me.GroupBox2.TabIndex = 57
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = StringResources.StringTable.GetString(48130)
        '
        'Panel50
        '
        Me.Panel50.Controls.Add(Me.Panel51)
        Me.Panel50.Controls.Add(Me.Panel52)
        Me.Panel50.Location = New System.Drawing.Point(3, 385)
        Me.Panel50.Name = StringResources.StringTable.GetString(48152)
        Me.Panel50.Size = New System.Drawing.Size(360, 88)
        Me.Panel50.TabIndex = 99
        Me.Panel50.Tag = StringResources.StringTable.GetString(6890)
        '
        'Panel51
        '
        Me.Panel51.Controls.Add(Me.NumericUpDown330)
        Me.Panel51.Controls.Add(Me.Label384)
        Me.Panel51.Controls.Add(Me.Label385)
        Me.Panel51.Controls.Add(Me.NumericUpDown331)
        Me.Panel51.Controls.Add(Me.NumericUpDown332)
        Me.Panel51.Controls.Add(Me.NumericUpDown333)
        Me.Panel51.Controls.Add(Me.Label386)
        Me.Panel51.Controls.Add(Me.Label387)
        Me.Panel51.Controls.Add(Me.Label388)
        Me.Panel51.Controls.Add(Me.NumericUpDown334)
        Me.Panel51.Controls.Add(Me.NumericUpDown335)
        Me.Panel51.Controls.Add(Me.Label389)
        Me.Panel51.Controls.Add(Me.Label390)
        Me.Panel51.Controls.Add(Me.Label391)
        Me.Panel51.Controls.Add(Me.NumericUpDown336)
        Me.Panel51.Controls.Add(Me.NumericUpDown337)
        Me.Panel51.Controls.Add(Me.NumericUpDown338)
        Me.Panel51.Controls.Add(Me.Label392)
        Me.Panel51.Controls.Add(Me.NumericUpDown339)
        Me.Panel51.Controls.Add(Me.NumericUpDown340)
        Me.Panel51.Controls.Add(Me.NumericUpDown341)
        Me.Panel51.Controls.Add(Me.Label393)
        Me.Panel51.Controls.Add(Me.Label394)
        Me.Panel51.Controls.Add(Me.Label395)
        Me.Panel51.Location = New System.Drawing.Point(1, 3)
        Me.Panel51.Name = StringResources.StringTable.GetString(48170)
        Me.Panel51.Size = New System.Drawing.Size(355, 78)
        Me.Panel51.TabIndex = 35
        Me.Panel51.Tag = StringResources.StringTable.GetString(6918)
        '
        'NumericUpDown330
        '
        Me.NumericUpDown330.Location = New System.Drawing.Point(298, 51)
        Me.NumericUpDown330.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown330.Name = StringResources.StringTable.GetString(48188)
        Me.NumericUpDown330.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown330.TabIndex = 64
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label384.Location = New System.Drawing.Point(2, 7)
        Me.Label384.Name = StringResources.StringTable.GetString(48224)
        Me.Label384.Size = New System.Drawing.Size(59, 12)
        Me.Label384.TabIndex = 17
        Me.Label384.Text = StringResources.StringTable.GetString(6982)
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label385.Location = New System.Drawing.Point(115, 7)
        Me.Label385.Name = StringResources.StringTable.GetString(48244)
        Me.Label385.Size = New System.Drawing.Size(11, 12)
        Me.Label385.TabIndex = 32
        Me.Label385.Text = StringResources.StringTable.GetString(2348)
        '
        'NumericUpDown331
        '
        Me.NumericUpDown331.Location = New System.Drawing.Point(233, 51)
        Me.NumericUpDown331.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown331.Name = StringResources.StringTable.GetString(48264)
        Me.NumericUpDown331.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown331.TabIndex = 63
        '
        'NumericUpDown332
        '
        Me.NumericUpDown332.Location = New System.Drawing.Point(61, 3)
        Me.NumericUpDown332.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown332.Name = StringResources.StringTable.GetString(48300)
        Me.NumericUpDown332.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown332.TabIndex = 37
        '
        'NumericUpDown333
        '
        Me.NumericUpDown333.Location = New System.Drawing.Point(126, 3)
        Me.NumericUpDown333.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown333.Name = StringResources.StringTable.GetString(48336)
        Me.NumericUpDown333.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown333.TabIndex = 38
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label386.Location = New System.Drawing.Point(180, 7)
        Me.Label386.Name = StringResources.StringTable.GetString(48372)
        Me.Label386.Size = New System.Drawing.Size(53, 12)
        Me.Label386.TabIndex = 39
        Me.Label386.Text = StringResources.StringTable.GetString(7136)
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label387.Location = New System.Drawing.Point(287, 55)
        Me.Label387.Name = StringResources.StringTable.GetString(48392)
        Me.Label387.Size = New System.Drawing.Size(11, 12)
        Me.Label387.TabIndex = 62
        Me.Label387.Text = StringResources.StringTable.GetString(2348)
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label388.Location = New System.Drawing.Point(287, 7)
        Me.Label388.Name = StringResources.StringTable.GetString(48412)
        Me.Label388.Size = New System.Drawing.Size(11, 12)
        Me.Label388.TabIndex = 40
        Me.Label388.Text = StringResources.StringTable.GetString(2348)
        '
        'NumericUpDown334
        '
        Me.NumericUpDown334.Location = New System.Drawing.Point(233, 3)
        Me.NumericUpDown334.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown334.Name = StringResources.StringTable.GetString(48432)
        Me.NumericUpDown334.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown334.TabIndex = 41
        '
        'NumericUpDown335
        '
        Me.NumericUpDown335.Location = New System.Drawing.Point(298, 3)
        Me.NumericUpDown335.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown335.Name = StringResources.StringTable.GetString(48468)
        Me.NumericUpDown335.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown335.TabIndex = 42
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label389.Location = New System.Drawing.Point(8, 31)
        Me.Label389.Name = StringResources.StringTable.GetString(48504)
        Me.Label389.Size = New System.Drawing.Size(53, 12)
        Me.Label389.TabIndex = 49
        Me.Label389.Text = StringResources.StringTable.GetString(7276)
        '
        'Label390
        '
        Me.Label390.AutoSize = True
        Me.Label390.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label390.Location = New System.Drawing.Point(186, 55)
        Me.Label390.Name = StringResources.StringTable.GetString(48524)
        Me.Label390.Size = New System.Drawing.Size(47, 12)
        Me.Label390.TabIndex = 61
        Me.Label390.Text = StringResources.StringTable.GetString(7308)
        '
        'Label391
        '
        Me.Label391.AutoSize = True
        Me.Label391.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label391.Location = New System.Drawing.Point(115, 31)
        Me.Label391.Name = StringResources.StringTable.GetString(48544)
        Me.Label391.Size = New System.Drawing.Size(11, 12)
        Me.Label391.TabIndex = 50
        Me.Label391.Text = StringResources.StringTable.GetString(2348)
        '
        'NumericUpDown336
        '
        Me.NumericUpDown336.Location = New System.Drawing.Point(61, 27)
        Me.NumericUpDown336.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown336.Name = StringResources.StringTable.GetString(48564)
        Me.NumericUpDown336.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown336.TabIndex = 51
        '
        'NumericUpDown337
        '
        Me.NumericUpDown337.Location = New System.Drawing.Point(126, 27)
        Me.NumericUpDown337.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown337.Name = StringResources.StringTable.GetString(48600)
        Me.NumericUpDown337.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown337.TabIndex = 52
        '
        'NumericUpDown338
        '
        Me.NumericUpDown338.Location = New System.Drawing.Point(126, 51)
        Me.NumericUpDown338.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown338.Name = StringResources.StringTable.GetString(48636)
        Me.NumericUpDown338.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown338.TabIndex = 60
        '
        'Label392
        '
        Me.Label392.AutoSize = True
        Me.Label392.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label392.Location = New System.Drawing.Point(180, 31)
        Me.Label392.Name = StringResources.StringTable.GetString(48672)
        Me.Label392.Size = New System.Drawing.Size(53, 12)
        Me.Label392.TabIndex = 53
        Me.Label392.Text = StringResources.StringTable.GetString(7462)
        '
        'NumericUpDown339
        '
        Me.NumericUpDown339.Location = New System.Drawing.Point(298, 27)
        Me.NumericUpDown339.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown339.Name = StringResources.StringTable.GetString(48692)
        Me.NumericUpDown339.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown339.TabIndex = 56
        '
        'NumericUpDown340
        '
        Me.NumericUpDown340.Location = New System.Drawing.Point(61, 51)
        Me.NumericUpDown340.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown340.Name = StringResources.StringTable.GetString(48728)
        Me.NumericUpDown340.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown340.TabIndex = 59
    End Sub

End Class
