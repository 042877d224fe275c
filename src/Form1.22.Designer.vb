Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart24()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        'NumericUpDown341
        '
        Me.NumericUpDown341.Location = New System.Drawing.Point(233, 27)
        Me.NumericUpDown341.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown341.Name = "NumericUpDown341"
        Me.NumericUpDown341.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown341.TabIndex = 55
        '
        'Label393
        '
        Me.Label393.AutoSize = True
        Me.Label393.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label393.Location = New System.Drawing.Point(287, 31)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(11, 12)
        Me.Label393.TabIndex = 54
        Me.Label393.Text = "-"
        '
        'Label394
        '
        Me.Label394.AutoSize = True
        Me.Label394.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label394.Location = New System.Drawing.Point(8, 55)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(53, 12)
        Me.Label394.TabIndex = 57
        Me.Label394.Text = "连拖二码"
        '
        'Label395
        '
        Me.Label395.AutoSize = True
        Me.Label395.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label395.Location = New System.Drawing.Point(115, 55)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(11, 12)
        Me.Label395.TabIndex = 58
        Me.Label395.Text = "-"
        '
        'Panel52
        '
        Me.Panel52.Controls.Add(Me.Label396)
        Me.Panel52.Controls.Add(Me.Label397)
        Me.Panel52.Controls.Add(Me.NumericUpDown342)
        Me.Panel52.Controls.Add(Me.NumericUpDown343)
        Me.Panel52.Controls.Add(Me.Label398)
        Me.Panel52.Controls.Add(Me.Label399)
        Me.Panel52.Controls.Add(Me.NumericUpDown344)
        Me.Panel52.Controls.Add(Me.NumericUpDown345)
        Me.Panel52.Controls.Add(Me.NumericUpDown346)
        Me.Panel52.Controls.Add(Me.Label400)
        Me.Panel52.Controls.Add(Me.NumericUpDown347)
        Me.Panel52.Controls.Add(Me.Label401)
        Me.Panel52.Controls.Add(Me.Label402)
        Me.Panel52.Controls.Add(Me.NumericUpDown348)
        Me.Panel52.Controls.Add(Me.Label403)
        Me.Panel52.Controls.Add(Me.NumericUpDown349)
        Me.Panel52.Location = New System.Drawing.Point(2, 3)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(355, 55)
        Me.Panel52.TabIndex = 34
        Me.Panel52.Tag = "6,7"
        '
        'Label396
        '
        Me.Label396.AutoSize = True
        Me.Label396.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label396.Location = New System.Drawing.Point(7, 8)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(53, 12)
        Me.Label396.TabIndex = 17
        Me.Label396.Text = "万位独胆"
        '
        'Label397
        '
        Me.Label397.AutoSize = True
        Me.Label397.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label397.Location = New System.Drawing.Point(114, 8)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(11, 12)
        Me.Label397.TabIndex = 32
        Me.Label397.Text = "-"
        '
        'NumericUpDown342
        '
        Me.NumericUpDown342.Location = New System.Drawing.Point(60, 4)
        Me.NumericUpDown342.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown342.Name = "NumericUpDown342"
        Me.NumericUpDown342.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown342.TabIndex = 37
        '
        'NumericUpDown343
        '
        Me.NumericUpDown343.Location = New System.Drawing.Point(125, 4)
        Me.NumericUpDown343.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown343.Name = "NumericUpDown343"
        Me.NumericUpDown343.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown343.TabIndex = 38
        '
        'Label398
        '
        Me.Label398.AutoSize = True
        Me.Label398.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label398.Location = New System.Drawing.Point(181, 8)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(53, 12)
        Me.Label398.TabIndex = 39
        Me.Label398.Text = "千位独胆"
        '
        'Label399
        '
        Me.Label399.AutoSize = True
        Me.Label399.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label399.Location = New System.Drawing.Point(288, 8)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(11, 12)
        Me.Label399.TabIndex = 40
        Me.Label399.Text = "-"
        '
        'NumericUpDown344
        '
        Me.NumericUpDown344.Location = New System.Drawing.Point(234, 4)
        Me.NumericUpDown344.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown344.Name = "NumericUpDown344"
        Me.NumericUpDown344.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown344.TabIndex = 41
        '
        'NumericUpDown345
        '
        Me.NumericUpDown345.Location = New System.Drawing.Point(299, 4)
        Me.NumericUpDown345.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown345.Name = "NumericUpDown345"
        Me.NumericUpDown345.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown345.TabIndex = 42
        '
        'NumericUpDown346
        '
        Me.NumericUpDown346.Location = New System.Drawing.Point(299, 28)
        Me.NumericUpDown346.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown346.Name = "NumericUpDown346"
        Me.NumericUpDown346.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown346.TabIndex = 56
        '
        'Label400
        '
        Me.Label400.AutoSize = True
        Me.Label400.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label400.Location = New System.Drawing.Point(13, 32)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(47, 12)
        Me.Label400.TabIndex = 49
        Me.Label400.Text = "大小个数"
        '
        'NumericUpDown347
        '
        Me.NumericUpDown347.Location = New System.Drawing.Point(234, 28)
        Me.NumericUpDown347.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown347.Name = "NumericUpDown347"
        Me.NumericUpDown347.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown347.TabIndex = 55
        '
        'Label401
        '
        Me.Label401.AutoSize = True
        Me.Label401.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label401.Location = New System.Drawing.Point(114, 32)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(11, 12)
        Me.Label401.TabIndex = 50
        Me.Label401.Text = "-"
        '
        'Label402
        '
        Me.Label402.AutoSize = True
        Me.Label402.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label402.Location = New System.Drawing.Point(288, 32)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(11, 12)
        Me.Label402.TabIndex = 54
        Me.Label402.Text = "-"
        '
        'NumericUpDown348
        '
        Me.NumericUpDown348.Location = New System.Drawing.Point(60, 28)
        Me.NumericUpDown348.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown348.Name = "NumericUpDown348"
        Me.NumericUpDown348.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown348.TabIndex = 51
        '
        'Label403
        '
        Me.Label403.AutoSize = True
        Me.Label403.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label403.Location = New System.Drawing.Point(187, 32)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(47, 12)
        Me.Label403.TabIndex = 53
        Me.Label403.Text = "单双个数"
        '
        'NumericUpDown349
        '
        Me.NumericUpDown349.Location = New System.Drawing.Point(125, 28)
        Me.NumericUpDown349.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown349.Name = "NumericUpDown349"
        Me.NumericUpDown349.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown349.TabIndex = 52
        '
        'Button439
        '
        Me.Button439.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button439.Location = New System.Drawing.Point(294, 227)
        Me.Button439.Name = "Button439"
        Me.Button439.Size = New System.Drawing.Size(65, 36)
        Me.Button439.TabIndex = 96
        Me.Button439.Text = "获取""-"""
        Me.Button439.UseVisualStyleBackColor = True
        '
        'Button199
        '
        Me.Button199.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button199.Location = New System.Drawing.Point(294, 319)
        Me.Button199.Name = "Button199"
        Me.Button199.Size = New System.Drawing.Size(65, 36)
        Me.Button199.TabIndex = 95
        Me.Button199.Text = "删除指定"
        Me.Button199.UseVisualStyleBackColor = True
        '
        'Button178
        '
        Me.Button178.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button178.Location = New System.Drawing.Point(294, 273)
        Me.Button178.Name = "Button178"
        Me.Button178.Size = New System.Drawing.Size(65, 36)
        Me.Button178.TabIndex = 94
        Me.Button178.Text = "添加指定"
        Me.Button178.UseVisualStyleBackColor = True
        '
        'ComboBox50
        '
        Me.ComboBox50.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Items.AddRange(New Object() {"1", "2", "3", "4", "5+1", "5", "6", "7", "8", "9", "10", "2+2", "2+3", "3+2"})
        Me.ComboBox50.Location = New System.Drawing.Point(292, 18)
        Me.ComboBox50.Name = "ComboBox50"
        Me.ComboBox50.Size = New System.Drawing.Size(60, 20)
        Me.ComboBox50.TabIndex = 68
        Me.ComboBox50.Tag = "3,1"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label126.Location = New System.Drawing.Point(276, 22)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(17, 12)
        Me.Label126.TabIndex = 67
        Me.Label126.Text = "码"
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox73.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox73.Location = New System.Drawing.Point(189, 17)
        Me.TextBox73.Multiline = True
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(63, 21)
        Me.TextBox73.TabIndex = 66
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label192.Location = New System.Drawing.Point(178, 21)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(11, 12)
        Me.Label192.TabIndex = 65
        Me.Label192.Text = "-"
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox74.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox74.Location = New System.Drawing.Point(115, 17)
        Me.TextBox74.Multiline = True
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(63, 21)
        Me.TextBox74.TabIndex = 64
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label193.Location = New System.Drawing.Point(104, 21)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(11, 12)
        Me.Label193.TabIndex = 63
        Me.Label193.Text = "-"
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox87.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox87.Location = New System.Drawing.Point(41, 17)
        Me.TextBox87.Multiline = True
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(63, 21)
        Me.TextBox87.TabIndex = 62
        '
        'CheckBox132
        '
        Me.CheckBox132.AutoSize = True
        Me.CheckBox132.Location = New System.Drawing.Point(141, 366)
        Me.CheckBox132.Name = "CheckBox132"
        Me.CheckBox132.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox132.TabIndex = 56
        Me.CheckBox132.Text = "两码"
        Me.CheckBox132.UseVisualStyleBackColor = True
        '
        'CheckBox133
        '
        Me.CheckBox133.AutoSize = True
        Me.CheckBox133.Location = New System.Drawing.Point(190, 366)
        Me.CheckBox133.Name = "CheckBox133"
        Me.CheckBox133.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox133.TabIndex = 55
        Me.CheckBox133.Text = "进位"
        Me.CheckBox133.UseVisualStyleBackColor = True
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label206.Location = New System.Drawing.Point(13, 20)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(29, 12)
        Me.Label206.TabIndex = 39
        Me.Label206.Text = "进位"
        '
        'dgv多组两码差进位段组
        '
        Me.dgv多组两码差进位段组.AllowUserToAddRows = False
        Me.dgv多组两码差进位段组.AllowUserToDeleteRows = False
        Me.dgv多组两码差进位段组.AllowUserToResizeColumns = False
        Me.dgv多组两码差进位段组.AllowUserToResizeRows = False
        Me.dgv多组两码差进位段组.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgv多组两码差进位段组.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码差进位段组.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.dgv多组两码差进位段组.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码差进位段组.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewCheckBoxColumn19})
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组两码差进位段组.DefaultCellStyle = DataGridViewCellStyle22
        Me.dgv多组两码差进位段组.EnableHeadersVisualStyles = False
        Me.dgv多组两码差进位段组.Location = New System.Drawing.Point(7, 43)
        Me.dgv多组两码差进位段组.Name = "dgv多组两码差进位段组"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码差进位段组.RowHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.dgv多组两码差进位段组.RowHeadersVisible = False
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组两码差进位段组.RowsDefaultCellStyle = DataGridViewCellStyle24
        Me.dgv多组两码差进位段组.RowTemplate.Height = 18
        Me.dgv多组两码差进位段组.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码差进位段组.Size = New System.Drawing.Size(280, 317)
        Me.dgv多组两码差进位段组.TabIndex = 37
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn18.FillWeight = 213.0571!
        Me.DataGridViewTextBoxColumn18.HeaderText = "码"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "()"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn19.Width = 23
        '
        'DataGridViewCheckBoxColumn19
        '
        Me.DataGridViewCheckBoxColumn19.FillWeight = 11.57919!
        Me.DataGridViewCheckBoxColumn19.HeaderText = "进位"
        Me.DataGridViewCheckBoxColumn19.Name = "DataGridViewCheckBoxColumn19"
        Me.DataGridViewCheckBoxColumn19.Width = 35
        '
        'Button23
        '
        Me.Button23.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button23.Location = New System.Drawing.Point(294, 181)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(65, 36)
        Me.Button23.TabIndex = 12
        Me.Button23.Text = "获取进位"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button24.Location = New System.Drawing.Point(294, 135)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(65, 36)
        Me.Button24.TabIndex = 3
        Me.Button24.Text = "不获取进位"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button25.Location = New System.Drawing.Point(294, 89)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(65, 36)
        Me.Button25.TabIndex = 2
        Me.Button25.Text = "删除全部码"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button57.Location = New System.Drawing.Point(294, 43)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(65, 36)
        Me.Button57.TabIndex = 1
        Me.Button57.Text = "添加码(回车)"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'GroupBox50
        '
        Me.GroupBox50.Controls.Add(Me.Panel53)
        Me.GroupBox50.Controls.Add(Me.Button437)
        Me.GroupBox50.Controls.Add(Me.Button198)
        Me.GroupBox50.Controls.Add(Me.Button175)
        Me.GroupBox50.Controls.Add(Me.ComboBox15)
        Me.GroupBox50.Controls.Add(Me.Label120)
        Me.GroupBox50.Controls.Add(Me.TextBox67)
        Me.GroupBox50.Controls.Add(Me.Label121)
        Me.GroupBox50.Controls.Add(Me.TextBox68)
        Me.GroupBox50.Controls.Add(Me.Label122)
        Me.GroupBox50.Controls.Add(Me.TextBox69)
        Me.GroupBox50.Controls.Add(Me.CheckBox112)
        Me.GroupBox50.Controls.Add(Me.CheckBox113)
        Me.GroupBox50.Controls.Add(Me.Label204)
        Me.GroupBox50.Controls.Add(Me.dgv多组两码差不进位段组)
        Me.GroupBox50.Controls.Add(Me.Button27)
        Me.GroupBox50.Controls.Add(Me.Button28)
        Me.GroupBox50.Controls.Add(Me.Button29)
        Me.GroupBox50.Controls.Add(Me.Button157)
        Me.GroupBox50.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox50.Location = New System.Drawing.Point(372, 6)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(370, 472)
        Me.GroupBox50.TabIndex = 55
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "添加（多组不同位置两码差不进位）"
        '
        'Panel53
        '
        Me.Panel53.Controls.Add(Me.Panel54)
        Me.Panel53.Controls.Add(Me.Panel55)
        Me.Panel53.Location = New System.Drawing.Point(4, 384)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(360, 88)
        Me.Panel53.TabIndex = 99
        Me.Panel53.Tag = "3,4"
        '
        'Panel54
        '
        Me.Panel54.Controls.Add(Me.NumericUpDown350)
        Me.Panel54.Controls.Add(Me.Label404)
        Me.Panel54.Controls.Add(Me.Label405)
        Me.Panel54.Controls.Add(Me.NumericUpDown351)
        Me.Panel54.Controls.Add(Me.NumericUpDown352)
        Me.Panel54.Controls.Add(Me.NumericUpDown353)
        Me.Panel54.Controls.Add(Me.Label406)
        Me.Panel54.Controls.Add(Me.Label407)
        Me.Panel54.Controls.Add(Me.Label408)
        Me.Panel54.Controls.Add(Me.NumericUpDown354)
        Me.Panel54.Controls.Add(Me.NumericUpDown355)
        Me.Panel54.Controls.Add(Me.Label409)
        Me.Panel54.Controls.Add(Me.Label410)
        Me.Panel54.Controls.Add(Me.Label411)
        Me.Panel54.Controls.Add(Me.NumericUpDown356)
        Me.Panel54.Controls.Add(Me.NumericUpDown357)
        Me.Panel54.Controls.Add(Me.NumericUpDown358)
        Me.Panel54.Controls.Add(Me.Label412)
        Me.Panel54.Controls.Add(Me.NumericUpDown359)
        Me.Panel54.Controls.Add(Me.NumericUpDown360)
        Me.Panel54.Controls.Add(Me.NumericUpDown361)
        Me.Panel54.Controls.Add(Me.Label413)
        Me.Panel54.Controls.Add(Me.Label414)
        Me.Panel54.Controls.Add(Me.Label415)
        Me.Panel54.Location = New System.Drawing.Point(1, 3)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(355, 78)
        Me.Panel54.TabIndex = 35
        Me.Panel54.Tag = "7,8"
        '
        'NumericUpDown350
        '
        Me.NumericUpDown350.Location = New System.Drawing.Point(298, 51)
        Me.NumericUpDown350.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown350.Name = "NumericUpDown350"
        Me.NumericUpDown350.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown350.TabIndex = 64
        '
        'Label404
        '
        Me.Label404.AutoSize = True
        Me.Label404.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label404.Location = New System.Drawing.Point(2, 7)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(59, 12)
        Me.Label404.TabIndex = 17
        Me.Label404.Text = "百个十万位"
        '
        'Label405
        '
        Me.Label405.AutoSize = True
        Me.Label405.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label405.Location = New System.Drawing.Point(115, 7)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(11, 12)
        Me.Label405.TabIndex = 32
        Me.Label405.Text = "-"
        '
        'NumericUpDown351
        '
        Me.NumericUpDown351.Location = New System.Drawing.Point(233, 51)
        Me.NumericUpDown351.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown351.Name = "NumericUpDown351"
        Me.NumericUpDown351.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown351.TabIndex = 63
        '
        'NumericUpDown352
        '
        Me.NumericUpDown352.Location = New System.Drawing.Point(61, 3)
        Me.NumericUpDown352.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown352.Name = "NumericUpDown352"
        Me.NumericUpDown352.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown352.TabIndex = 37
        '
        'NumericUpDown353
        '
        Me.NumericUpDown353.Location = New System.Drawing.Point(126, 3)
        Me.NumericUpDown353.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown353.Name = "NumericUpDown353"
        Me.NumericUpDown353.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown353.TabIndex = 38
        '
        'Label406
        '
        Me.Label406.AutoSize = True
        Me.Label406.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label406.Location = New System.Drawing.Point(180, 7)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(53, 12)
        Me.Label406.TabIndex = 39
        Me.Label406.Text = "千位十万"
        '
        'Label407
        '
        Me.Label407.AutoSize = True
        Me.Label407.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label407.Location = New System.Drawing.Point(287, 55)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(11, 12)
        Me.Label407.TabIndex = 62
        Me.Label407.Text = "-"
        '
        'Label408
        '
        Me.Label408.AutoSize = True
        Me.Label408.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label408.Location = New System.Drawing.Point(287, 7)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(11, 12)
        Me.Label408.TabIndex = 40
        Me.Label408.Text = "-"
        '
        'NumericUpDown354
        '
        Me.NumericUpDown354.Location = New System.Drawing.Point(233, 3)
        Me.NumericUpDown354.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown354.Name = "NumericUpDown354"
        Me.NumericUpDown354.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown354.TabIndex = 41
        '
        'NumericUpDown355
        '
        Me.NumericUpDown355.Location = New System.Drawing.Point(298, 3)
        Me.NumericUpDown355.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown355.Name = "NumericUpDown355"
        Me.NumericUpDown355.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown355.TabIndex = 42
        '
        'Label409
        '
        Me.Label409.AutoSize = True
        Me.Label409.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label409.Location = New System.Drawing.Point(8, 31)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(53, 12)
        Me.Label409.TabIndex = 49
        Me.Label409.Text = "百克十个"
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.Label410.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label410.Location = New System.Drawing.Point(186, 55)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(47, 12)
        Me.Label410.TabIndex = 61
        Me.Label410.Text = "千万万位"
        '
        'Label411
        '
        Me.Label411.AutoSize = True
        Me.Label411.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label411.Location = New System.Drawing.Point(115, 31)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(11, 12)
        Me.Label411.TabIndex = 50
        Me.Label411.Text = "-"
        '
        'NumericUpDown356
        '
        Me.NumericUpDown356.Location = New System.Drawing.Point(61, 27)
        Me.NumericUpDown356.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown356.Name = "NumericUpDown356"
        Me.NumericUpDown356.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown356.TabIndex = 51
        '
        'NumericUpDown357
        '
        Me.NumericUpDown357.Location = New System.Drawing.Point(126, 27)
        Me.NumericUpDown357.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown357.Name = "NumericUpDown357"
        Me.NumericUpDown357.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown357.TabIndex = 52
        '
        'NumericUpDown358
        '
        Me.NumericUpDown358.Location = New System.Drawing.Point(126, 51)
        Me.NumericUpDown358.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown358.Name = "NumericUpDown358"
        Me.NumericUpDown358.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown358.TabIndex = 60
        '
        'Label412
        '
        Me.Label412.AutoSize = True
        Me.Label412.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label412.Location = New System.Drawing.Point(180, 31)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(53, 12)
        Me.Label412.TabIndex = 53
        Me.Label412.Text = "十千万位"
        '
        'NumericUpDown359
        '
        Me.NumericUpDown359.Location = New System.Drawing.Point(298, 27)
        Me.NumericUpDown359.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown359.Name = "NumericUpDown359"
        Me.NumericUpDown359.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown359.TabIndex = 56
        '
        'NumericUpDown360
        '
        Me.NumericUpDown360.Location = New System.Drawing.Point(61, 51)
        Me.NumericUpDown360.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown360.Name = "NumericUpDown360"
        Me.NumericUpDown360.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown360.TabIndex = 59
        '
        'NumericUpDown361
        '
        Me.NumericUpDown361.Location = New System.Drawing.Point(233, 27)
        Me.NumericUpDown361.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown361.Name = "NumericUpDown361"
        Me.NumericUpDown361.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown361.TabIndex = 55
        '
        'Label413
        '
        Me.Label413.AutoSize = True
        Me.Label413.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label413.Location = New System.Drawing.Point(287, 31)
    End Sub
End Class
