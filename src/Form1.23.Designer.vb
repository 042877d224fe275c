Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart25()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Label413
        '
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(11, 12)
        Me.Label413.TabIndex = 54
        Me.Label413.Text = "-"
        '
        'Label414
        '
        Me.Label414.AutoSize = True
        Me.Label414.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label414.Location = New System.Drawing.Point(8, 55)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(53, 12)
        Me.Label414.TabIndex = 57
        Me.Label414.Text = "投注内容"
        '
        'Label415
        '
        Me.Label415.AutoSize = True
        Me.Label415.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label415.Location = New System.Drawing.Point(115, 55)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(11, 12)
        Me.Label415.TabIndex = 58
        Me.Label415.Text = "-"
        '
        'Panel55
        '
        Me.Panel55.Controls.Add(Me.Label416)
        Me.Panel55.Controls.Add(Me.Label417)
        Me.Panel55.Controls.Add(Me.NumericUpDown362)
        Me.Panel55.Controls.Add(Me.NumericUpDown363)
        Me.Panel55.Controls.Add(Me.Label418)
        Me.Panel55.Controls.Add(Me.Label419)
        Me.Panel55.Controls.Add(Me.NumericUpDown364)
        Me.Panel55.Controls.Add(Me.NumericUpDown365)
        Me.Panel55.Controls.Add(Me.NumericUpDown366)
        Me.Panel55.Controls.Add(Me.Label420)
        Me.Panel55.Controls.Add(Me.NumericUpDown367)
        Me.Panel55.Controls.Add(Me.Label421)
        Me.Panel55.Controls.Add(Me.Label422)
        Me.Panel55.Controls.Add(Me.NumericUpDown371)
        Me.Panel55.Controls.Add(Me.Label423)
        Me.Panel55.Controls.Add(Me.NumericUpDown372)
        Me.Panel55.Location = New System.Drawing.Point(2, 3)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(355, 55)
        Me.Panel55.TabIndex = 34
        Me.Panel55.Tag = "two"
        '
        'Label416
        '
        Me.Label416.AutoSize = True
        Me.Label416.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label416.Location = New System.Drawing.Point(7, 8)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(53, 12)
        Me.Label416.TabIndex = 17
        Me.Label416.Text = "第一位："
        '
        'Label417
        '
        Me.Label417.AutoSize = True
        Me.Label417.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label417.Location = New System.Drawing.Point(114, 8)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(11, 12)
        Me.Label417.TabIndex = 32
        Me.Label417.Text = "-"
        '
        'NumericUpDown362
        '
        Me.NumericUpDown362.Location = New System.Drawing.Point(60, 4)
        Me.NumericUpDown362.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown362.Name = "NumericUpDown362"
        Me.NumericUpDown362.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown362.TabIndex = 37
        '
        'NumericUpDown363
        '
        Me.NumericUpDown363.Location = New System.Drawing.Point(125, 4)
        Me.NumericUpDown363.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown363.Name = "NumericUpDown363"
        Me.NumericUpDown363.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown363.TabIndex = 38
        '
        'Label418
        '
        Me.Label418.AutoSize = True
        Me.Label418.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label418.Location = New System.Drawing.Point(181, 8)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(53, 12)
        Me.Label418.TabIndex = 39
        Me.Label418.Text = "第二位："
        '
        'Label419
        '
        Me.Label419.AutoSize = True
        Me.Label419.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label419.Location = New System.Drawing.Point(288, 8)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(11, 12)
        Me.Label419.TabIndex = 40
        Me.Label419.Text = "-"
        '
        'NumericUpDown364
        '
        Me.NumericUpDown364.Location = New System.Drawing.Point(234, 4)
        Me.NumericUpDown364.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown364.Name = "NumericUpDown364"
        Me.NumericUpDown364.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown364.TabIndex = 41
        '
        'NumericUpDown365
        '
        Me.NumericUpDown365.Location = New System.Drawing.Point(299, 4)
        Me.NumericUpDown365.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown365.Name = "NumericUpDown365"
        Me.NumericUpDown365.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown365.TabIndex = 42
        '
        'NumericUpDown366
        '
        Me.NumericUpDown366.Location = New System.Drawing.Point(299, 28)
        Me.NumericUpDown366.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown366.Name = "NumericUpDown366"
        Me.NumericUpDown366.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown366.TabIndex = 56
        '
        'Label420
        '
        Me.Label420.AutoSize = True
        Me.Label420.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label420.Location = New System.Drawing.Point(13, 32)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(47, 12)
        Me.Label420.TabIndex = 49
        Me.Label420.Text = "第四位："
        '
        'NumericUpDown367
        '
        Me.NumericUpDown367.Location = New System.Drawing.Point(234, 28)
        Me.NumericUpDown367.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown367.Name = "NumericUpDown367"
        Me.NumericUpDown367.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown367.TabIndex = 55
        '
        'Label421
        '
        Me.Label421.AutoSize = True
        Me.Label421.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label421.Location = New System.Drawing.Point(114, 32)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(11, 12)
        Me.Label421.TabIndex = 50
        Me.Label421.Text = "-"
        '
        'Label422
        '
        Me.Label422.AutoSize = True
        Me.Label422.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label422.Location = New System.Drawing.Point(288, 32)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(11, 12)
        Me.Label422.TabIndex = 54
        Me.Label422.Text = "-"
        '
        'NumericUpDown371
        '
        Me.NumericUpDown371.Location = New System.Drawing.Point(60, 28)
        Me.NumericUpDown371.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown371.Name = "NumericUpDown371"
        Me.NumericUpDown371.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown371.TabIndex = 51
        '
        'Label423
        '
        Me.Label423.AutoSize = True
        Me.Label423.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label423.Location = New System.Drawing.Point(187, 32)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(47, 12)
        Me.Label423.TabIndex = 53
        Me.Label423.Text = "第三位："
        '
        'NumericUpDown372
        '
        Me.NumericUpDown372.Location = New System.Drawing.Point(125, 28)
        Me.NumericUpDown372.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown372.Name = "NumericUpDown372"
        Me.NumericUpDown372.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown372.TabIndex = 52
        '
        'Button437
        '
        Me.Button437.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button437.Location = New System.Drawing.Point(298, 228)
        Me.Button437.Name = "Button437"
        Me.Button437.Size = New System.Drawing.Size(65, 36)
        Me.Button437.TabIndex = 96
        Me.Button437.Text = "清空"
        Me.Button437.UseVisualStyleBackColor = True
        '
        'Button198
        '
        Me.Button198.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button198.Location = New System.Drawing.Point(298, 320)
        Me.Button198.Name = "Button198"
        Me.Button198.Size = New System.Drawing.Size(65, 36)
        Me.Button198.TabIndex = 95
        Me.Button198.Text = "下载"
        Me.Button198.UseVisualStyleBackColor = True
        '
        'Button175
        '
        Me.Button175.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button175.Location = New System.Drawing.Point(298, 274)
        Me.Button175.Name = "Button175"
        Me.Button175.Size = New System.Drawing.Size(65, 36)
        Me.Button175.TabIndex = 94
        Me.Button175.Text = "上载"
        Me.Button175.UseVisualStyleBackColor = True
        '
        'ComboBox15
        '
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13"})
        Me.ComboBox15.Location = New System.Drawing.Point(298, 21)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(60, 20)
        Me.ComboBox15.TabIndex = 68
        Me.ComboBox15.Tag = "first_Q"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label120.Location = New System.Drawing.Point(278, 25)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(17, 12)
        Me.Label120.TabIndex = 67
        Me.Label120.Text = "位"
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox67.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox67.Location = New System.Drawing.Point(183, 20)
        Me.TextBox67.Multiline = True
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(63, 21)
        Me.TextBox67.TabIndex = 66
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label121.Location = New System.Drawing.Point(172, 24)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(11, 12)
        Me.Label121.TabIndex = 65
        Me.Label121.Text = "-"
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox68.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox68.Location = New System.Drawing.Point(109, 20)
        Me.TextBox68.Multiline = True
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(63, 21)
        Me.TextBox68.TabIndex = 64
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label122.Location = New System.Drawing.Point(98, 24)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(11, 12)
        Me.Label122.TabIndex = 63
        Me.Label122.Text = "-"
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox69.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox69.Location = New System.Drawing.Point(35, 20)
        Me.TextBox69.Multiline = True
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(63, 21)
        Me.TextBox69.TabIndex = 62
        '
        'CheckBox112
        '
        Me.CheckBox112.AutoSize = True
        Me.CheckBox112.Location = New System.Drawing.Point(131, 365)
        Me.CheckBox112.Name = "CheckBox112"
        Me.CheckBox112.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox112.TabIndex = 56
        Me.CheckBox112.Text = "斜选"
        Me.CheckBox112.UseVisualStyleBackColor = True
        '
        'CheckBox113
        '
        Me.CheckBox113.AutoSize = True
        Me.CheckBox113.Location = New System.Drawing.Point(179, 365)
        Me.CheckBox113.Name = "CheckBox113"
        Me.CheckBox113.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox113.TabIndex = 55
        Me.CheckBox113.Text = "同选"
        Me.CheckBox113.UseVisualStyleBackColor = True
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label204.Location = New System.Drawing.Point(7, 23)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(29, 12)
        Me.Label204.TabIndex = 39
        Me.Label204.Text = "起值"
        '
        'dgv多组两码差不进位段组
        '
        Me.dgv多组两码差不进位段组.AllowUserToAddRows = False
        Me.dgv多组两码差不进位段组.AllowUserToDeleteRows = False
        Me.dgv多组两码差不进位段组.AllowUserToResizeColumns = False
        Me.dgv多组两码差不进位段组.AllowUserToResizeRows = False
        Me.dgv多组两码差不进位段组.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgv多组两码差不进位段组.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码差不进位段组.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv多组两码差不进位段组.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码差不进位段组.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewCheckBoxColumn4})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组两码差不进位段组.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv多组两码差不进位段组.EnableHeadersVisualStyles = False
        Me.dgv多组两码差不进位段组.Location = New System.Drawing.Point(7, 44)
        Me.dgv多组两码差不进位段组.Name = "dgv多组两码差不进位段组"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码差不进位段组.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv多组两码差不进位段组.RowHeadersVisible = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组两码差不进位段组.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgv多组两码差不进位段组.RowTemplate.Height = 18
        Me.dgv多组两码差不进位段组.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码差不进位段组.Size = New System.Drawing.Size(285, 315)
        Me.dgv多组两码差不进位段组.TabIndex = 37
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn6.FillWeight = 213.0571!
        Me.DataGridViewTextBoxColumn6.HeaderText = "起值"
        Me.DataGridViewTextBoxColumn6.Name = "段起值"
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "位"
        Me.DataGridViewTextBoxColumn7.Name = "段位"
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Width = 23
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.FillWeight = 11.57919!
        Me.DataGridViewCheckBoxColumn4.HeaderText = "同选"
        Me.DataGridViewCheckBoxColumn4.Name = "同选"
        Me.DataGridViewCheckBoxColumn4.Width = 35
        '
        'Button27
        '
        Me.Button27.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button27.Location = New System.Drawing.Point(298, 182)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(65, 36)
        Me.Button27.TabIndex = 12
        Me.Button27.Text = "在位置处输入多组规则"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button28.Location = New System.Drawing.Point(298, 136)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(65, 36)
        Me.Button28.TabIndex = 3
        Me.Button28.Text = "生成投注"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button29.Location = New System.Drawing.Point(298, 90)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(65, 36)
        Me.Button29.TabIndex = 2
        Me.Button29.Text = "计算数字范围"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button157
        '
        Me.Button157.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button157.Location = New System.Drawing.Point(298, 44)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(65, 36)
        Me.Button157.TabIndex = 1
        Me.Button157.Text = "生成条件"
        Me.Button157.UseVisualStyleBackColor = True
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.CheckBox74)
        Me.GroupBox37.Controls.Add(Me.ComboBox24)
        Me.GroupBox37.Controls.Add(Me.ComboBox25)
        Me.GroupBox37.Controls.Add(Me.Button54)
        Me.GroupBox37.Controls.Add(Me.RadioButton107)
        Me.GroupBox37.Controls.Add(Me.RadioButton108)
        Me.GroupBox37.Controls.Add(Me.Label92)
        Me.GroupBox37.Controls.Add(Me.Label93)
        Me.GroupBox37.Location = New System.Drawing.Point(16, 6)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(708, 50)
        Me.GroupBox37.TabIndex = 53
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "热块(大于号属于冷码，小于号属于热码)"
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Location = New System.Drawing.Point(238, 21)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox74.TabIndex = 31
        Me.CheckBox74.Text = "只含连号"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'ComboBox24
        '
        Me.ComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox24.Location = New System.Drawing.Point(149, 19)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox24.TabIndex = 30
        '
        'ComboBox25
        '
        Me.ComboBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox25.Location = New System.Drawing.Point(90, 19)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox25.TabIndex = 29
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(577, 13)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(86, 33)
        Me.Button54.TabIndex = 27
        Me.Button54.Text = "手工输入区"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'RadioButton107
        '
        Me.RadioButton107.AutoSize = True
        Me.RadioButton107.Location = New System.Drawing.Point(419, 21)
        Me.RadioButton107.Name = "RadioButton107"
        Me.RadioButton107.Size = New System.Drawing.Size(143, 16)
        Me.RadioButton107.TabIndex = 26
        Me.RadioButton107.Text = "小于等于(热块为两码)"
        Me.RadioButton107.UseVisualStyleBackColor = True
        '
        'RadioButton108
        '
        Me.RadioButton108.AutoSize = True
        Me.RadioButton108.Checked = True
        Me.RadioButton108.Location = New System.Drawing.Point(312, 21)
        Me.RadioButton108.Name = "RadioButton108"
        Me.RadioButton108.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton108.TabIndex = 25
        Me.RadioButton108.TabStop = True
        Me.RadioButton108.Text = "大于等于(冷码)"
        Me.RadioButton108.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label92.Location = New System.Drawing.Point(138, 23)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(11, 12)
        Me.Label92.TabIndex = 24
        Me.Label92.Text = "-"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
    End Sub

End Class
