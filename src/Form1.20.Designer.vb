Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart22()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'NumericUpDown284
        '
        Me.NumericUpDown284.Location = New System.Drawing.Point(298, 27)
        Me.NumericUpDown284.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown284.Name = "NumericUpDown284"
        Me.NumericUpDown284.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown284.TabIndex = 56
        '
        'NumericUpDown285
        '
        Me.NumericUpDown285.Location = New System.Drawing.Point(61, 51)
        Me.NumericUpDown285.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown285.Name = "NumericUpDown285"
        Me.NumericUpDown285.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown285.TabIndex = 59
        '
        'NumericUpDown286
        '
        Me.NumericUpDown286.Location = New System.Drawing.Point(233, 27)
        Me.NumericUpDown286.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown286.Name = "NumericUpDown286"
        Me.NumericUpDown286.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown286.TabIndex = 55
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label353.Location = New System.Drawing.Point(287, 31)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(11, 12)
        Me.Label353.TabIndex = 54
        Me.Label353.Text = " - "
        '
        'Label354
        '
        Me.Label354.AutoSize = True
        Me.Label354.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label354.Location = New System.Drawing.Point(8, 55)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(53, 12)
        Me.Label354.TabIndex = 57
        Me.Label354.Text = "纵码007"
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label355.Location = New System.Drawing.Point(115, 55)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(11, 12)
        Me.Label355.TabIndex = 58
        Me.Label355.Text = " - "
        '
        'Panel46
        '
        Me.Panel46.Controls.Add(Me.Label356)
        Me.Panel46.Controls.Add(Me.Label357)
        Me.Panel46.Controls.Add(Me.NumericUpDown287)
        Me.Panel46.Controls.Add(Me.NumericUpDown288)
        Me.Panel46.Controls.Add(Me.Label358)
        Me.Panel46.Controls.Add(Me.Label359)
        Me.Panel46.Controls.Add(Me.NumericUpDown289)
        Me.Panel46.Controls.Add(Me.NumericUpDown290)
        Me.Panel46.Controls.Add(Me.NumericUpDown291)
        Me.Panel46.Controls.Add(Me.Label360)
        Me.Panel46.Controls.Add(Me.NumericUpDown292)
        Me.Panel46.Controls.Add(Me.Label361)
        Me.Panel46.Controls.Add(Me.Label362)
        Me.Panel46.Controls.Add(Me.NumericUpDown293)
        Me.Panel46.Controls.Add(Me.Label363)
        Me.Panel46.Controls.Add(Me.NumericUpDown294)
        Me.Panel46.Location = New System.Drawing.Point(2, 3)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(355, 55)
        Me.Panel46.TabIndex = 34
        Me.Panel46.Tag = "和值尾,跨度"
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label356.Location = New System.Drawing.Point(7, 8)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(53, 12)
        Me.Label356.TabIndex = 17
        Me.Label356.Text = "和值尾"
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label357.Location = New System.Drawing.Point(114, 8)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(11, 12)
        Me.Label357.TabIndex = 32
        Me.Label357.Text = " - "
        '
        'NumericUpDown287
        '
        Me.NumericUpDown287.Location = New System.Drawing.Point(60, 4)
        Me.NumericUpDown287.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown287.Name = "NumericUpDown287"
        Me.NumericUpDown287.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown287.TabIndex = 37
        '
        'NumericUpDown288
        '
        Me.NumericUpDown288.Location = New System.Drawing.Point(125, 4)
        Me.NumericUpDown288.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown288.Name = "NumericUpDown288"
        Me.NumericUpDown288.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown288.TabIndex = 38
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label358.Location = New System.Drawing.Point(181, 8)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(53, 12)
        Me.Label358.TabIndex = 39
        Me.Label358.Text = "第11位"
        '
        'Label359
        '
        Me.Label359.AutoSize = True
        Me.Label359.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label359.Location = New System.Drawing.Point(288, 8)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(11, 12)
        Me.Label359.TabIndex = 40
        Me.Label359.Text = " - "
        '
        'NumericUpDown289
        '
        Me.NumericUpDown289.Location = New System.Drawing.Point(234, 4)
        Me.NumericUpDown289.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown289.Name = "NumericUpDown289"
        Me.NumericUpDown289.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown289.TabIndex = 41
        '
        'NumericUpDown290
        '
        Me.NumericUpDown290.Location = New System.Drawing.Point(299, 4)
        Me.NumericUpDown290.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown290.Name = "NumericUpDown290"
        Me.NumericUpDown290.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown290.TabIndex = 42
        '
        'NumericUpDown291
        '
        Me.NumericUpDown291.Location = New System.Drawing.Point(299, 28)
        Me.NumericUpDown291.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown291.Name = "NumericUpDown291"
        Me.NumericUpDown291.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown291.TabIndex = 56
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label360.Location = New System.Drawing.Point(13, 32)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(47, 12)
        Me.Label360.TabIndex = 49
        Me.Label360.Text = "跨度21"
        '
        'NumericUpDown292
        '
        Me.NumericUpDown292.Location = New System.Drawing.Point(234, 28)
        Me.NumericUpDown292.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown292.Name = "NumericUpDown292"
        Me.NumericUpDown292.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown292.TabIndex = 55
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label361.Location = New System.Drawing.Point(114, 32)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(11, 12)
        Me.Label361.TabIndex = 50
        Me.Label361.Text = " - "
        '
        'Label362
        '
        Me.Label362.AutoSize = True
        Me.Label362.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label362.Location = New System.Drawing.Point(288, 32)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(11, 12)
        Me.Label362.TabIndex = 54
        Me.Label362.Text = " - "
        '
        'NumericUpDown293
        '
        Me.NumericUpDown293.Location = New System.Drawing.Point(60, 28)
        Me.NumericUpDown293.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown293.Name = "NumericUpDown293"
        Me.NumericUpDown293.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown293.TabIndex = 51
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label363.Location = New System.Drawing.Point(187, 32)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(47, 12)
        Me.Label363.TabIndex = 53
        Me.Label363.Text = "跨度15"
        '
        'NumericUpDown294
        '
        Me.NumericUpDown294.Location = New System.Drawing.Point(125, 28)
        Me.NumericUpDown294.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown294.Name = "NumericUpDown294"
        Me.NumericUpDown294.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown294.TabIndex = 52
        '
        'Button438
        '
        Me.Button438.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button438.Location = New System.Drawing.Point(292, 234)
        Me.Button438.Name = "Button438"
        Me.Button438.Size = New System.Drawing.Size(65, 36)
        Me.Button438.TabIndex = 96
        Me.Button438.Text = "8清空"
        Me.Button438.UseVisualStyleBackColor = True
        '
        'Button197
        '
        Me.Button197.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button197.Location = New System.Drawing.Point(292, 328)
        Me.Button197.Name = "Button197"
        Me.Button197.Size = New System.Drawing.Size(65, 36)
        Me.Button197.TabIndex = 95
        Me.Button197.Text = "7粘贴"
        Me.Button197.UseVisualStyleBackColor = True
        '
        'Button176
        '
        Me.Button176.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button176.Location = New System.Drawing.Point(292, 281)
        Me.Button176.Name = "Button176"
        Me.Button176.Size = New System.Drawing.Size(65, 36)
        Me.Button176.TabIndex = 94
        Me.Button176.Text = "6复制"
        Me.Button176.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"0龙1虎", "0龙2虎", "0龙3虎", "1龙0虎", "1龙2虎", "1龙3虎", "2龙0虎", "2龙1虎", "2龙3虎", "3龙0虎", "3龙1虎", "3龙2虎", "0龙1虎,2龙3虎", "0龙2虎,1龙3虎"})
        Me.ComboBox1.Location = New System.Drawing.Point(293, 19)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(60, 20)
        Me.ComboBox1.TabIndex = 68
        Me.ComboBox1.Tag = "保留列表"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label31.Location = New System.Drawing.Point(276, 23)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(17, 12)
        Me.Label31.TabIndex = 67
        Me.Label31.Text = "单码"
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox57.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(189, 19)
        Me.TextBox57.Multiline = True
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(63, 21)
        Me.TextBox57.TabIndex = 66
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label64.Location = New System.Drawing.Point(178, 23)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(11, 12)
        Me.Label64.TabIndex = 65
        Me.Label64.Text = " - "
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox65.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox65.Location = New System.Drawing.Point(115, 19)
        Me.TextBox65.Multiline = True
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(63, 21)
        Me.TextBox65.TabIndex = 64
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label65.Location = New System.Drawing.Point(104, 23)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(11, 12)
        Me.Label65.TabIndex = 63
        Me.Label65.Text = " - "
        '
        'TextBox66
        '
        Me.TextBox66.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox66.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox66.Location = New System.Drawing.Point(41, 19)
        Me.TextBox66.Multiline = True
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(63, 21)
        Me.TextBox66.TabIndex = 62
        '
        'CheckBox109
        '
        Me.CheckBox109.AutoSize = True
        Me.CheckBox109.Location = New System.Drawing.Point(130, 368)
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox109.TabIndex = 56
        Me.CheckBox109.Text = "全小"
        Me.CheckBox109.UseVisualStyleBackColor = True
        '
        'CheckBox110
        '
        Me.CheckBox110.AutoSize = True
        Me.CheckBox110.Location = New System.Drawing.Point(178, 368)
        Me.CheckBox110.Name = "CheckBox110"
        Me.CheckBox110.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox110.TabIndex = 55
        Me.CheckBox110.Text = "全大"
        Me.CheckBox110.UseVisualStyleBackColor = True
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label194.Location = New System.Drawing.Point(12, 22)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(29, 12)
        Me.Label194.TabIndex = 39
        Me.Label194.Text = "任意"
        '
        'dgv多组两码合段组
        '
        Me.dgv多组两码合段组.AllowUserToAddRows = False
        Me.dgv多组两码合段组.AllowUserToDeleteRows = False
        Me.dgv多组两码合段组.AllowUserToResizeColumns = False
        Me.dgv多组两码合段组.AllowUserToResizeRows = False
        Me.dgv多组两码合段组.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgv多组两码合段组.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码合段组.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.dgv多组两码合段组.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码合段组.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewCheckBoxColumn3})
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle28.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组两码合段组.DefaultCellStyle = DataGridViewCellStyle28
        Me.dgv多组两码合段组.EnableHeadersVisualStyles = False
        Me.dgv多组两码合段组.Location = New System.Drawing.Point(6, 46)
        Me.dgv多组两码合段组.Name = "dgv多组两码合段组"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码合段组.RowHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.dgv多组两码合段组.RowHeadersVisible = False
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组两码合段组.RowsDefaultCellStyle = DataGridViewCellStyle30
        Me.dgv多组两码合段组.RowTemplate.Height = 18
        Me.dgv多组两码合段组.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码合段组.Size = New System.Drawing.Size(280, 319)
        Me.dgv多组两码合段组.TabIndex = 37
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.FillWeight = 213.0571!
        Me.DataGridViewTextBoxColumn4.HeaderText = "保留"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "单码"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 23
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.FillWeight = 11.57919!
        Me.DataGridViewCheckBoxColumn3.HeaderText = "去除"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.Width = 35
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button18.Location = New System.Drawing.Point(292, 187)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(65, 36)
        Me.Button18.TabIndex = 12
        Me.Button18.Text = "5清除"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button19.Location = New System.Drawing.Point(292, 140)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(65, 36)
        Me.Button19.TabIndex = 3
        Me.Button19.Text = "4追加"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button20.Location = New System.Drawing.Point(292, 93)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(65, 36)
        Me.Button20.TabIndex = 2
        Me.Button20.Text = "3导出"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button21.Location = New System.Drawing.Point(292, 46)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(65, 36)
        Me.Button21.TabIndex = 1
        Me.Button21.Text = "2导入"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'GroupBox51
        '
        Me.GroupBox51.Controls.Add(Me.Panel47)
        Me.GroupBox51.Controls.Add(Me.Button440)
        Me.GroupBox51.Controls.Add(Me.Button200)
        Me.GroupBox51.Controls.Add(Me.Button177)
        Me.GroupBox51.Controls.Add(Me.ComboBox16)
        Me.GroupBox51.Controls.Add(Me.Label123)
        Me.GroupBox51.Controls.Add(Me.TextBox70)
        Me.GroupBox51.Controls.Add(Me.Label124)
        Me.GroupBox51.Controls.Add(Me.TextBox71)
        Me.GroupBox51.Controls.Add(Me.Label125)
        Me.GroupBox51.Controls.Add(Me.TextBox72)
        Me.GroupBox51.Controls.Add(Me.CheckBox115)
        Me.GroupBox51.Controls.Add(Me.CheckBox116)
        Me.GroupBox51.Controls.Add(Me.Label214)
        Me.GroupBox51.Controls.Add(Me.dgv多组两码积段组)
        Me.GroupBox51.Controls.Add(Me.Button158)
        Me.GroupBox51.Controls.Add(Me.Button159)
        Me.GroupBox51.Controls.Add(Me.Button160)
        Me.GroupBox51.Controls.Add(Me.Button161)
        Me.GroupBox51.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox51.Location = New System.Drawing.Point(378, 3)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(371, 478)
        Me.GroupBox51.TabIndex = 56
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "多组两码和尾组"
        '
        'Panel47
        '
        Me.Panel47.Controls.Add(Me.Panel48)
        Me.Panel47.Controls.Add(Me.Panel49)
        Me.Panel47.Location = New System.Drawing.Point(2, 384)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(360, 88)
        Me.Panel47.TabIndex = 99
        Me.Panel47.Tag = "保留列表"
        '
        'Panel48
        '
        Me.Panel48.Controls.Add(Me.NumericUpDown295)
        Me.Panel48.Controls.Add(Me.Label364)
        Me.Panel48.Controls.Add(Me.Label365)
        Me.Panel48.Controls.Add(Me.NumericUpDown296)
        Me.Panel48.Controls.Add(Me.NumericUpDown312)
        Me.Panel48.Controls.Add(Me.NumericUpDown313)
        Me.Panel48.Controls.Add(Me.Label366)
        Me.Panel48.Controls.Add(Me.Label367)
        Me.Panel48.Controls.Add(Me.Label368)
        Me.Panel48.Controls.Add(Me.NumericUpDown314)
        Me.Panel48.Controls.Add(Me.NumericUpDown315)
        Me.Panel48.Controls.Add(Me.Label369)
        Me.Panel48.Controls.Add(Me.Label370)
        Me.Panel48.Controls.Add(Me.Label371)
        Me.Panel48.Controls.Add(Me.NumericUpDown316)
        Me.Panel48.Controls.Add(Me.NumericUpDown317)
        Me.Panel48.Controls.Add(Me.NumericUpDown318)
        Me.Panel48.Controls.Add(Me.Label372)
        Me.Panel48.Controls.Add(Me.NumericUpDown319)
        Me.Panel48.Controls.Add(Me.NumericUpDown320)
        Me.Panel48.Controls.Add(Me.NumericUpDown321)
        Me.Panel48.Controls.Add(Me.Label373)
        Me.Panel48.Controls.Add(Me.Label374)
        Me.Panel48.Controls.Add(Me.Label375)
        Me.Panel48.Location = New System.Drawing.Point(1, 3)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(355, 78)
        Me.Panel48.TabIndex = 35
        Me.Panel48.Tag = "尾数彩,和值尾,跨度,组三尾,组六尾"
        '
        'NumericUpDown295
        '
        Me.NumericUpDown295.Location = New System.Drawing.Point(298, 51)
        Me.NumericUpDown295.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown295.Name = "NumericUpDown295"
        Me.NumericUpDown295.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown295.TabIndex = 64
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label364.Location = New System.Drawing.Point(2, 7)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(59, 12)
        Me.Label364.TabIndex = 17
        Me.Label364.Text = "01组三尾"
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label365.Location = New System.Drawing.Point(115, 7)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(11, 12)
        Me.Label365.TabIndex = 32
        Me.Label365.Text = " - "
        '
        'NumericUpDown296
        '
        Me.NumericUpDown296.Location = New System.Drawing.Point(233, 51)
        Me.NumericUpDown296.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown296.Name = "NumericUpDown296"
        Me.NumericUpDown296.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown296.TabIndex = 63
        '
        'NumericUpDown312
        '
        Me.NumericUpDown312.Location = New System.Drawing.Point(61, 3)
        Me.NumericUpDown312.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown312.Name = "NumericUpDown312"
        Me.NumericUpDown312.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown312.TabIndex = 37
        '
        'NumericUpDown313
        '
        Me.NumericUpDown313.Location = New System.Drawing.Point(126, 3)
        Me.NumericUpDown313.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown313.Name = "NumericUpDown313"
        Me.NumericUpDown313.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown313.TabIndex = 38
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label366.Location = New System.Drawing.Point(180, 7)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(53, 12)
        Me.Label366.TabIndex = 39
        Me.Label366.Text = "第10位"
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label367.Location = New System.Drawing.Point(287, 55)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(11, 12)
        Me.Label367.TabIndex = 62
        Me.Label367.Text = " - "
        '
        'Label368
        '
        Me.Label368.AutoSize = True
        Me.Label368.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label368.Location = New System.Drawing.Point(287, 7)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(11, 12)
        Me.Label368.TabIndex = 40
        Me.Label368.Text = " - "
        '
        'NumericUpDown314
        '
        Me.NumericUpDown314.Location = New System.Drawing.Point(233, 3)
        Me.NumericUpDown314.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown314.Name = "NumericUpDown314"
        Me.NumericUpDown314.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown314.TabIndex = 41
        '
        'NumericUpDown315
        '
        Me.NumericUpDown315.Location = New System.Drawing.Point(298, 3)
        Me.NumericUpDown315.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown315.Name = "NumericUpDown315"
        Me.NumericUpDown315.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown315.TabIndex = 42
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label369.Location = New System.Drawing.Point(8, 31)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(53, 12)
        Me.Label369.TabIndex = 49
        Me.Label369.Text = "02组六尾"
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label370.Location = New System.Drawing.Point(186, 55)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(47, 12)
        Me.Label370.TabIndex = 61
        Me.Label370.Text = "跨度25"
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label371.Location = New System.Drawing.Point(115, 31)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(11, 12)
        Me.Label371.TabIndex = 50
        Me.Label371.Text = " - "
        '
        'NumericUpDown316
        '
        Me.NumericUpDown316.Location = New System.Drawing.Point(61, 27)
        Me.NumericUpDown316.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown316.Name = "NumericUpDown316"
        Me.NumericUpDown316.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown316.TabIndex = 51
        '
        'NumericUpDown317
        '
        Me.NumericUpDown317.Location = New System.Drawing.Point(126, 27)
        Me.NumericUpDown317.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown317.Name = "NumericUpDown317"
        Me.NumericUpDown317.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown317.TabIndex = 52
        '
        'NumericUpDown318
        '
        Me.NumericUpDown318.Location = New System.Drawing.Point(126, 51)
        Me.NumericUpDown318.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown318.Name = "NumericUpDown318"
        Me.NumericUpDown318.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown318.TabIndex = 60
        '
        'Label372
        '
        Me.Label372.AutoSize = True
        Me.Label372.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label372.Location = New System.Drawing.Point(180, 31)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(53, 12)
        Me.Label372.TabIndex = 53
        Me.Label372.Text = "第11位"
        '
        'NumericUpDown319
        '
        Me.NumericUpDown319.Location = New System.Drawing.Point(298, 27)
        Me.NumericUpDown319.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown319.Name = "NumericUpDown319"
        Me.NumericUpDown319.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown319.TabIndex = 56
        '
        'NumericUpDown320
        '
        Me.NumericUpDown320.Location = New System.Drawing.Point(61, 51)
        Me.NumericUpDown320.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
    End Sub

End Class
