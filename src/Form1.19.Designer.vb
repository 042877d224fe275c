Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart21()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label334.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label334.Location = New System.Drawing.Point(180, 7)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(53, 12)
        Me.Label334.TabIndex = 39
        Me.Label334.Text = "最后均值"
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label335.Location = New System.Drawing.Point(287, 55)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(11, 12)
        Me.Label335.TabIndex = 62
        Me.Label335.Text = "a"
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label336.Location = New System.Drawing.Point(287, 7)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(11, 12)
        Me.Label336.TabIndex = 40
        Me.Label336.Text = "a"
        '
        'NumericUpDown267
        '
        Me.NumericUpDown267.Location = New System.Drawing.Point(233, 3)
        Me.NumericUpDown267.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown267.Name = "NumericUpDown267"
        Me.NumericUpDown267.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown267.TabIndex = 41
        '
        'NumericUpDown268
        '
        Me.NumericUpDown268.Location = New System.Drawing.Point(298, 3)
        Me.NumericUpDown268.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown268.Name = "NumericUpDown268"
        Me.NumericUpDown268.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown268.TabIndex = 42
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label337.Location = New System.Drawing.Point(8, 31)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(53, 12)
        Me.Label337.TabIndex = 49
        Me.Label337.Text = "最大极高"
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label338.Location = New System.Drawing.Point(186, 55)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(47, 12)
        Me.Label338.TabIndex = 61
        Me.Label338.Text = "最小极低"
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label339.Location = New System.Drawing.Point(115, 31)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(11, 12)
        Me.Label339.TabIndex = 50
        Me.Label339.Text = "a"
        '
        'NumericUpDown269
        '
        Me.NumericUpDown269.Location = New System.Drawing.Point(61, 27)
        Me.NumericUpDown269.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown269.Name = "NumericUpDown269"
        Me.NumericUpDown269.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown269.TabIndex = 51
        '
        'NumericUpDown270
        '
        Me.NumericUpDown270.Location = New System.Drawing.Point(126, 27)
        Me.NumericUpDown270.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown270.Name = "NumericUpDown270"
        Me.NumericUpDown270.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown270.TabIndex = 52
        '
        'NumericUpDown271
        '
        Me.NumericUpDown271.Location = New System.Drawing.Point(126, 51)
        Me.NumericUpDown271.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown271.Name = "NumericUpDown271"
        Me.NumericUpDown271.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown271.TabIndex = 60
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label340.Location = New System.Drawing.Point(180, 31)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(53, 12)
        Me.Label340.TabIndex = 53
        Me.Label340.Text = "最后均值"
        '
        'NumericUpDown272
        '
        Me.NumericUpDown272.Location = New System.Drawing.Point(298, 27)
        Me.NumericUpDown272.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown272.Name = "NumericUpDown272"
        Me.NumericUpDown272.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown272.TabIndex = 56
        '
        'NumericUpDown273
        '
        Me.NumericUpDown273.Location = New System.Drawing.Point(61, 51)
        Me.NumericUpDown273.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown273.Name = "NumericUpDown273"
        Me.NumericUpDown273.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown273.TabIndex = 59
        '
        'NumericUpDown274
        '
        Me.NumericUpDown274.Location = New System.Drawing.Point(233, 27)
        Me.NumericUpDown274.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown274.Name = "NumericUpDown274"
        Me.NumericUpDown274.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown274.TabIndex = 55
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label341.Location = New System.Drawing.Point(287, 31)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(11, 12)
        Me.Label341.TabIndex = 54
        Me.Label341.Text = "a"
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label342.Location = New System.Drawing.Point(8, 55)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(53, 12)
        Me.Label342.TabIndex = 57
        Me.Label342.Text = "行极高均"
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label343.Location = New System.Drawing.Point(115, 55)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(11, 12)
        Me.Label343.TabIndex = 58
        Me.Label343.Text = "a"
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.Label344)
        Me.Panel41.Controls.Add(Me.Label345)
        Me.Panel41.Controls.Add(Me.NumericUpDown275)
        Me.Panel41.Controls.Add(Me.NumericUpDown276)
        Me.Panel41.Controls.Add(Me.Label346)
        Me.Panel41.Controls.Add(Me.Label347)
        Me.Panel41.Controls.Add(Me.NumericUpDown277)
        Me.Panel41.Controls.Add(Me.NumericUpDown278)
        Me.Panel41.Controls.Add(Me.NumericUpDown279)
        Me.Panel41.Controls.Add(Me.Label348)
        Me.Panel41.Controls.Add(Me.NumericUpDown280)
        Me.Panel41.Controls.Add(Me.Label349)
        Me.Panel41.Controls.Add(Me.Label350)
        Me.Panel41.Controls.Add(Me.NumericUpDown281)
        Me.Panel41.Controls.Add(Me.Label351)
        Me.Panel41.Controls.Add(Me.NumericUpDown282)
        Me.Panel41.Location = New System.Drawing.Point(2, 3)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(355, 55)
        Me.Panel41.TabIndex = 34
        Me.Panel41.Tag = "1"
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label344.Location = New System.Drawing.Point(7, 8)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(53, 12)
        Me.Label344.TabIndex = 17
        Me.Label344.Text = "折前偏离"
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label345.Location = New System.Drawing.Point(114, 8)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(11, 12)
        Me.Label345.TabIndex = 32
        Me.Label345.Text = "a"
        '
        'NumericUpDown275
        '
        Me.NumericUpDown275.Location = New System.Drawing.Point(60, 4)
        Me.NumericUpDown275.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown275.Name = "NumericUpDown275"
        Me.NumericUpDown275.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown275.TabIndex = 37
        '
        'NumericUpDown276
        '
        Me.NumericUpDown276.Location = New System.Drawing.Point(125, 4)
        Me.NumericUpDown276.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown276.Name = "NumericUpDown276"
        Me.NumericUpDown276.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown276.TabIndex = 38
        '
        'Label346
        '
        Me.Label346.AutoSize = True
        Me.Label346.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label346.Location = New System.Drawing.Point(181, 8)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(53, 12)
        Me.Label346.TabIndex = 39
        Me.Label346.Text = "折后方向"
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label347.Location = New System.Drawing.Point(288, 8)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(11, 12)
        Me.Label347.TabIndex = 40
        Me.Label347.Text = "a"
        '
        'NumericUpDown277
        '
        Me.NumericUpDown277.Location = New System.Drawing.Point(234, 4)
        Me.NumericUpDown277.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown277.Name = "NumericUpDown277"
        Me.NumericUpDown277.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown277.TabIndex = 41
        '
        'NumericUpDown278
        '
        Me.NumericUpDown278.Location = New System.Drawing.Point(299, 4)
        Me.NumericUpDown278.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown278.Name = "NumericUpDown278"
        Me.NumericUpDown278.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown278.TabIndex = 42
        '
        'NumericUpDown279
        '
        Me.NumericUpDown279.Location = New System.Drawing.Point(299, 28)
        Me.NumericUpDown279.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown279.Name = "NumericUpDown279"
        Me.NumericUpDown279.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown279.TabIndex = 56
        '
        'Label348
        '
        Me.Label348.AutoSize = True
        Me.Label348.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label348.Location = New System.Drawing.Point(13, 32)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(47, 12)
        Me.Label348.TabIndex = 49
        Me.Label348.Text = "开奖期"
        '
        'NumericUpDown280
        '
        Me.NumericUpDown280.Location = New System.Drawing.Point(234, 28)
        Me.NumericUpDown280.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown280.Name = "NumericUpDown280"
        Me.NumericUpDown280.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown280.TabIndex = 55
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label349.Location = New System.Drawing.Point(114, 32)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(11, 12)
        Me.Label349.TabIndex = 50
        Me.Label349.Text = "a"
        '
        'Label350
        '
        Me.Label350.AutoSize = True
        Me.Label350.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label350.Location = New System.Drawing.Point(288, 32)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(11, 12)
        Me.Label350.TabIndex = 54
        Me.Label350.Text = "a"
        '
        'NumericUpDown281
        '
        Me.NumericUpDown281.Location = New System.Drawing.Point(60, 28)
        Me.NumericUpDown281.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown281.Name = "NumericUpDown281"
        Me.NumericUpDown281.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown281.TabIndex = 51
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label351.Location = New System.Drawing.Point(187, 32)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(47, 12)
        Me.Label351.TabIndex = 53
        Me.Label351.Text = "开奖值"
        '
        'NumericUpDown282
        '
        Me.NumericUpDown282.Location = New System.Drawing.Point(125, 28)
        Me.NumericUpDown282.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown282.Name = "NumericUpDown282"
        Me.NumericUpDown282.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown282.TabIndex = 52
        '
        'Button436
        '
        Me.Button436.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button436.Location = New System.Drawing.Point(294, 232)
        Me.Button436.Name = "Button436"
        Me.Button436.Size = New System.Drawing.Size(65, 36)
        Me.Button436.TabIndex = 95
        Me.Button436.Text = "最大值"
        Me.Button436.UseVisualStyleBackColor = True
        '
        'Button174
        '
        Me.Button174.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button174.Location = New System.Drawing.Point(294, 279)
        Me.Button174.Name = "Button174"
        Me.Button174.Size = New System.Drawing.Size(65, 36)
        Me.Button174.TabIndex = 94
        Me.Button174.Text = "最小值"
        Me.Button174.UseVisualStyleBackColor = True
        '
        'CheckBox102
        '
        Me.CheckBox102.AutoSize = True
        Me.CheckBox102.Location = New System.Drawing.Point(88, 368)
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox102.TabIndex = 69
        Me.CheckBox102.Text = "转数"
        Me.CheckBox102.UseVisualStyleBackColor = True
        '
        'CheckBox103
        '
        Me.CheckBox103.AutoSize = True
        Me.CheckBox103.Location = New System.Drawing.Point(146, 368)
        Me.CheckBox103.Name = "CheckBox103"
        Me.CheckBox103.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox103.TabIndex = 68
        Me.CheckBox103.Text = "全选"
        Me.CheckBox103.UseVisualStyleBackColor = True
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox58.Location = New System.Drawing.Point(175, 17)
        Me.TextBox58.Multiline = True
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(117, 21)
        Me.TextBox58.TabIndex = 38
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(164, 21)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(11, 12)
        Me.Label32.TabIndex = 37
        Me.Label32.Text = "a"
        '
        'dgv多组分解式
        '
        Me.dgv多组分解式.AllowUserToAddRows = False
        Me.dgv多组分解式.AllowUserToDeleteRows = False
        Me.dgv多组分解式.AllowUserToResizeColumns = False
        Me.dgv多组分解式.AllowUserToResizeRows = False
        Me.dgv多组分解式.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv多组分解式.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组分解式.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv多组分解式.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组分解式.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewCheckBoxColumn1})
        Me.dgv多组分解式.EnableHeadersVisualStyles = False
        Me.dgv多组分解式.Location = New System.Drawing.Point(7, 43)
        Me.dgv多组分解式.Name = "dgv多组分解式"
        Me.dgv多组分解式.RowHeadersVisible = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组分解式.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgv多组分解式.RowTemplate.Height = 18
        Me.dgv多组分解式.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组分解式.Size = New System.Drawing.Size(285, 320)
        Me.dgv多组分解式.TabIndex = 36
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.FillWeight = 213.0571!
        Me.DataGridViewTextBoxColumn1.HeaderText = "转数组"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn1.FillWeight = 11.57919!
        Me.DataGridViewCheckBoxColumn1.HeaderText = "全选"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Width = 35
        '
        'TextBox55
        '
        Me.TextBox55.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox55.Location = New System.Drawing.Point(47, 17)
        Me.TextBox55.Multiline = True
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(117, 21)
        Me.TextBox55.TabIndex = 28
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(6, 21)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(41, 12)
        Me.Label83.TabIndex = 27
        Me.Label83.Text = "转数组"
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button14.Location = New System.Drawing.Point(294, 185)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(65, 36)
        Me.Button14.TabIndex = 12
        Me.Button14.Text = "生成"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(294, 138)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(65, 36)
        Me.Button15.TabIndex = 3
        Me.Button15.Text = "移除"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(294, 91)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(65, 36)
        Me.Button16.TabIndex = 2
        Me.Button16.Text = "+库"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(295, 44)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(65, 36)
        Me.Button17.TabIndex = 1
        Me.Button17.Text = "去库"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.GroupBox49)
        Me.TabPage22.Controls.Add(Me.GroupBox51)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(804, 484)
        Me.TabPage22.TabIndex = 1
        Me.TabPage22.Text = "组选二码"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.Panel44)
        Me.GroupBox49.Controls.Add(Me.Button438)
        Me.GroupBox49.Controls.Add(Me.Button197)
        Me.GroupBox49.Controls.Add(Me.Button176)
        Me.GroupBox49.Controls.Add(Me.ComboBox1)
        Me.GroupBox49.Controls.Add(Me.Label31)
        Me.GroupBox49.Controls.Add(Me.TextBox57)
        Me.GroupBox49.Controls.Add(Me.Label64)
        Me.GroupBox49.Controls.Add(Me.TextBox65)
        Me.GroupBox49.Controls.Add(Me.Label65)
        Me.GroupBox49.Controls.Add(Me.TextBox66)
        Me.GroupBox49.Controls.Add(Me.CheckBox109)
        Me.GroupBox49.Controls.Add(Me.CheckBox110)
        Me.GroupBox49.Controls.Add(Me.Label194)
        Me.GroupBox49.Controls.Add(Me.dgv多组两码合段组)
        Me.GroupBox49.Controls.Add(Me.Button18)
        Me.GroupBox49.Controls.Add(Me.Button19)
        Me.GroupBox49.Controls.Add(Me.Button20)
        Me.GroupBox49.Controls.Add(Me.Button21)
        Me.GroupBox49.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox49.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(369, 478)
        Me.GroupBox49.TabIndex = 54
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "两码分段偏离追码表"
        '
        'Panel44
        '
        Me.Panel44.Controls.Add(Me.Panel45)
        Me.Panel44.Controls.Add(Me.Panel46)
        Me.Panel44.Location = New System.Drawing.Point(0, 387)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(360, 88)
        Me.Panel44.TabIndex = 99
        Me.Panel44.Tag = "0"
        '
        'Panel45
        '
        Me.Panel45.Controls.Add(Me.NumericUpDown8)
        Me.Panel45.Controls.Add(Me.Label97)
        Me.Panel45.Controls.Add(Me.Label99)
        Me.Panel45.Controls.Add(Me.NumericUpDown9)
        Me.Panel45.Controls.Add(Me.NumericUpDown10)
        Me.Panel45.Controls.Add(Me.NumericUpDown11)
        Me.Panel45.Controls.Add(Me.Label190)
        Me.Panel45.Controls.Add(Me.Label191)
        Me.Panel45.Controls.Add(Me.Label208)
        Me.Panel45.Controls.Add(Me.NumericUpDown62)
        Me.Panel45.Controls.Add(Me.NumericUpDown63)
        Me.Panel45.Controls.Add(Me.Label209)
        Me.Panel45.Controls.Add(Me.Label210)
        Me.Panel45.Controls.Add(Me.Label211)
        Me.Panel45.Controls.Add(Me.NumericUpDown64)
        Me.Panel45.Controls.Add(Me.NumericUpDown65)
        Me.Panel45.Controls.Add(Me.NumericUpDown283)
        Me.Panel45.Controls.Add(Me.Label352)
        Me.Panel45.Controls.Add(Me.NumericUpDown284)
        Me.Panel45.Controls.Add(Me.NumericUpDown285)
        Me.Panel45.Controls.Add(Me.NumericUpDown286)
        Me.Panel45.Controls.Add(Me.Label353)
        Me.Panel45.Controls.Add(Me.Label354)
        Me.Panel45.Controls.Add(Me.Label355)
        Me.Panel45.Location = New System.Drawing.Point(1, 3)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(355, 78)
        Me.Panel45.TabIndex = 35
        Me.Panel45.Tag = "1"
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Location = New System.Drawing.Point(298, 51)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown8.TabIndex = 64
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label97.Location = New System.Drawing.Point(2, 7)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(59, 12)
        Me.Label97.TabIndex = 17
        Me.Label97.Text = "百十个码"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label99.Location = New System.Drawing.Point(115, 7)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(11, 12)
        Me.Label99.TabIndex = 32
        Me.Label99.Text = "a"
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Location = New System.Drawing.Point(233, 51)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown9.TabIndex = 63
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Location = New System.Drawing.Point(61, 3)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown10.TabIndex = 37
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Location = New System.Drawing.Point(126, 3)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown11.TabIndex = 38
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label190.Location = New System.Drawing.Point(180, 7)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(53, 12)
        Me.Label190.TabIndex = 39
        Me.Label190.Text = "最后均值"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label191.Location = New System.Drawing.Point(287, 55)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(11, 12)
        Me.Label191.TabIndex = 62
        Me.Label191.Text = "a"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label208.Location = New System.Drawing.Point(287, 7)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(11, 12)
        Me.Label208.TabIndex = 40
        Me.Label208.Text = "a"
        '
        'NumericUpDown62
        '
        Me.NumericUpDown62.Location = New System.Drawing.Point(233, 3)
        Me.NumericUpDown62.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown62.Name = "NumericUpDown62"
        Me.NumericUpDown62.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown62.TabIndex = 41
        '
        'NumericUpDown63
        '
        Me.NumericUpDown63.Location = New System.Drawing.Point(298, 3)
        Me.NumericUpDown63.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown63.Name = "NumericUpDown63"
        Me.NumericUpDown63.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown63.TabIndex = 42
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label209.Location = New System.Drawing.Point(8, 31)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(53, 12)
        Me.Label209.TabIndex = 49
        Me.Label209.Text = "最大极高"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label210.Location = New System.Drawing.Point(186, 55)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(47, 12)
        Me.Label210.TabIndex = 61
        Me.Label210.Text = "最小极低"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label211.Location = New System.Drawing.Point(115, 31)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(11, 12)
        Me.Label211.TabIndex = 50
        Me.Label211.Text = "a"
        '
        'NumericUpDown64
        '
        Me.NumericUpDown64.Location = New System.Drawing.Point(61, 27)
        Me.NumericUpDown64.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown64.Name = "NumericUpDown64"
        Me.NumericUpDown64.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown64.TabIndex = 51
        '
        'NumericUpDown65
        '
        Me.NumericUpDown65.Location = New System.Drawing.Point(126, 27)
        Me.NumericUpDown65.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown65.Name = "NumericUpDown65"
        Me.NumericUpDown65.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown65.TabIndex = 52
        '
        'NumericUpDown283
        '
        Me.NumericUpDown283.Location = New System.Drawing.Point(126, 51)
        Me.NumericUpDown283.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown283.Name = "NumericUpDown283"
        Me.NumericUpDown283.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown283.TabIndex = 60
        '
        'Label352
        '
        Me.Label352.AutoSize = True
        Me.Label352.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label352.Location = New System.Drawing.Point(180, 31)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(53, 12)
        Me.Label352.TabIndex = 53
        Me.Label352.Text = "最后均值"
    End Sub

End Class
