Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim DataGridViewCellStyle177 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle178 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle179 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle180 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button166.TabIndex = 93
        Me.Button166.Text = "清空"
        Me.Button166.UseVisualStyleBackColor = True
        Me.CheckBox91.AutoSize = True
        Me.CheckBox91.Location = New System.Drawing.Point(101, 362)
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox91.TabIndex = 48
        Me.CheckBox91.Text = "全部"
        Me.CheckBox91.UseVisualStyleBackColor = True
        Me.CheckBox92.AutoSize = True
        Me.CheckBox92.Location = New System.Drawing.Point(149, 362)
        Me.CheckBox92.Name = "CheckBox92"
        Me.CheckBox92.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox92.TabIndex = 47
        Me.CheckBox92.Text = StringResources.StringTable.GetString(1146)
        Me.CheckBox92.UseVisualStyleBackColor = True
        Me.ComboBox36.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Items.AddRange(New Object() {
            StringResources.StringTable.GetString(2636), StringResources.StringTable.GetString(2642), StringResources.StringTable.GetString(2648), StringResources.StringTable.GetString(2654),
            StringResources.StringTable.GetString(4414), StringResources.StringTable.GetString(4420), StringResources.StringTable.GetString(4426), StringResources.StringTable.GetString(2660),
            StringResources.StringTable.GetString(2668), StringResources.StringTable.GetString(2676), StringResources.StringTable.GetString(17364), StringResources.StringTable.GetString(17372),
            StringResources.StringTable.GetString(17380), StringResources.StringTable.GetString(2684), StringResources.StringTable.GetString(2692), StringResources.StringTable.GetString(4466),
            StringResources.StringTable.GetString(4474), StringResources.StringTable.GetString(4482), StringResources.StringTable.GetString(2700), StringResources.StringTable.GetString(4538),
            StringResources.StringTable.GetString(4546), StringResources.StringTable.GetString(4554), StringResources.StringTable.GetString(4618), StringResources.StringTable.GetString(4626),
            StringResources.StringTable.GetString(4634), StringResources.StringTable.GetString(4706), StringResources.StringTable.GetString(4714), StringResources.StringTable.GetString(4794),
            StringResources.StringTable.GetString(2708), StringResources.StringTable.GetString(2718), StringResources.StringTable.GetString(17388), StringResources.StringTable.GetString(17398),
            StringResources.StringTable.GetString(17408), StringResources.StringTable.GetString(2728), StringResources.StringTable.GetString(17418), StringResources.StringTable.GetString(17428),
            StringResources.StringTable.GetString(17438), StringResources.StringTable.GetString(17448), StringResources.StringTable.GetString(17458), StringResources.StringTable.GetString(17468),
            StringResources.StringTable.GetString(17478), StringResources.StringTable.GetString(17488), StringResources.StringTable.GetString(17498), StringResources.StringTable.GetString(2738),
            StringResources.StringTable.GetString(17508), StringResources.StringTable.GetString(17518), StringResources.StringTable.GetString(17528), StringResources.StringTable.GetString(17538),
            StringResources.StringTable.GetString(17548), StringResources.StringTable.GetString(17558), StringResources.StringTable.GetString(17568), StringResources.StringTable.GetString(17578),
            StringResources.StringTable.GetString(17588), StringResources.StringTable.GetString(17598), StringResources.StringTable.GetString(17608), StringResources.StringTable.GetString(17618),
            StringResources.StringTable.GetString(17628), StringResources.StringTable.GetString(17638), StringResources.StringTable.GetString(17648), StringResources.StringTable.GetString(17658),
            StringResources.StringTable.GetString(17668), StringResources.StringTable.GetString(17678), StringResources.StringTable.GetString(17688), StringResources.StringTable.GetString(17698),
            StringResources.StringTable.GetString(17710), StringResources.StringTable.GetString(17722), StringResources.StringTable.GetString(17734), StringResources.StringTable.GetString(17746),
            StringResources.StringTable.GetString(17758), StringResources.StringTable.GetString(17770), StringResources.StringTable.GetString(17782), StringResources.StringTable.GetString(17794),
            StringResources.StringTable.GetString(17806), StringResources.StringTable.GetString(17818), StringResources.StringTable.GetString(17830), StringResources.StringTable.GetString(17842),
            StringResources.StringTable.GetString(17854), StringResources.StringTable.GetString(17866), StringResources.StringTable.GetString(17878), StringResources.StringTable.GetString(17890),
            StringResources.StringTable.GetString(17902), StringResources.StringTable.GetString(17914), StringResources.StringTable.GetString(17926), StringResources.StringTable.GetString(17938),
            StringResources.StringTable.GetString(17950), StringResources.StringTable.GetString(17962), StringResources.StringTable.GetString(17974), StringResources.StringTable.GetString(17986),
            StringResources.StringTable.GetString(17998), StringResources.StringTable.GetString(18010), StringResources.StringTable.GetString(18022), StringResources.StringTable.GetString(18034),
            StringResources.StringTable.GetString(18046), StringResources.StringTable.GetString(18058), StringResources.StringTable.GetString(18070), StringResources.StringTable.GetString(18082),
            StringResources.StringTable.GetString(18094), StringResources.StringTable.GetString(18106), StringResources.StringTable.GetString(18118), StringResources.StringTable.GetString(18132),
            StringResources.StringTable.GetString(18146), StringResources.StringTable.GetString(18160), StringResources.StringTable.GetString(18174), StringResources.StringTable.GetString(18188),
            StringResources.StringTable.GetString(18202), StringResources.StringTable.GetString(18216), StringResources.StringTable.GetString(18230), StringResources.StringTable.GetString(18244),
            StringResources.StringTable.GetString(18258), StringResources.StringTable.GetString(18272), StringResources.StringTable.GetString(18286), StringResources.StringTable.GetString(18300),
            StringResources.StringTable.GetString(18314), StringResources.StringTable.GetString(18328), StringResources.StringTable.GetString(18342), StringResources.StringTable.GetString(18356),
            StringResources.StringTable.GetString(18370), StringResources.StringTable.GetString(18384), StringResources.StringTable.GetString(18398), StringResources.StringTable.GetString(18412),
            StringResources.StringTable.GetString(18428), StringResources.StringTable.GetString(18444), StringResources.StringTable.GetString(18460), StringResources.StringTable.GetString(18476),
            StringResources.StringTable.GetString(18492), StringResources.StringTable.GetString(18508)})
        Me.ComboBox36.Location = New System.Drawing.Point(137, 31)
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(90, 20)
        Me.ComboBox36.TabIndex = 42
        Me.ComboBox36.Tag = "所有彩种"
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label160.Location = New System.Drawing.Point(120, 35)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(17, 12)
        Me.Label160.TabIndex = 41
        Me.Label160.Text = "减"
        Me.TextBox91.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox91.Location = New System.Drawing.Point(48, 31)
        Me.TextBox91.Multiline = True
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(72, 21)
        Me.TextBox91.TabIndex = 28
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(7, 35)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(41, 12)
        Me.Label162.TabIndex = 27
        Me.Label162.Text = "数字差"
        Me.Button132.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button132.Location = New System.Drawing.Point(297, 189)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(65, 36)
        Me.Button132.TabIndex = 12
        Me.Button132.Text = "删除"
        Me.Button132.UseVisualStyleBackColor = True
        Me.dgv多组两码差进位.AllowUserToAddRows = False
        Me.dgv多组两码差进位.AllowUserToDeleteRows = False
        Me.dgv多组两码差进位.AllowUserToResizeColumns = False
        Me.dgv多组两码差进位.AllowUserToResizeRows = False
        Me.dgv多组两码差进位.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle177.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle177.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle177.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle177.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle177.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle177.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle177.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码差进位.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle177
        Me.dgv多组两码差进位.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码差进位.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewCheckBoxColumn13})
        DataGridViewCellStyle178.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle178.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle178.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle178.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle178.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle178.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle178.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组两码差进位.DefaultCellStyle = DataGridViewCellStyle178
        Me.dgv多组两码差进位.EnableHeadersVisualStyles = False
        Me.dgv多组两码差进位.Location = New System.Drawing.Point(6, 63)
        Me.dgv多组两码差进位.Name = "dgv多组两码差进位"
        DataGridViewCellStyle179.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle179.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle179.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle179.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle179.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle179.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle179.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码差进位.RowHeadersDefaultCellStyle = DataGridViewCellStyle179
        Me.dgv多组两码差进位.RowHeadersVisible = False
        DataGridViewCellStyle180.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle180.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle180.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组两码差进位.RowsDefaultCellStyle = DataGridViewCellStyle180
        Me.dgv多组两码差进位.RowTemplate.Height = 18
        Me.dgv多组两码差进位.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码差进位.Size = New System.Drawing.Size(287, 293)
        Me.dgv多组两码差进位.TabIndex = 11
        Me.DataGridViewTextBoxColumn41.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn41.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn41.HeaderText = "数字差"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn42.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn42.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn42.HeaderText = "进位"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewCheckBoxColumn13.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn13.HeaderText = StringResources.StringTable.GetString(1146)
        Me.DataGridViewCheckBoxColumn13.Name = "DataGridViewCheckBoxColumn13"
        Me.DataGridViewCheckBoxColumn13.Width = 50
        Me.Button133.Location = New System.Drawing.Point(297, 147)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(65, 36)
        Me.Button133.TabIndex = 3
        Me.Button133.Text = "修改"
        Me.Button133.UseVisualStyleBackColor = True
        Me.Button134.Location = New System.Drawing.Point(297, 105)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(65, 36)
        Me.Button134.TabIndex = 2
        Me.Button134.Text = "添加"
        Me.Button134.UseVisualStyleBackColor = True
        Me.Button135.Location = New System.Drawing.Point(297, 63)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(65, 36)
        Me.Button135.TabIndex = 1
        Me.Button135.Text = "预处理"
        Me.Button135.UseVisualStyleBackColor = True
        Me.TabPage18.Controls.Add(Me.GroupBox43)
        Me.TabPage18.Controls.Add(Me.GroupBox44)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(801, 481)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "本金"
        Me.TabPage18.UseVisualStyleBackColor = True
        Me.GroupBox43.Controls.Add(Me.Panel24)
        Me.GroupBox43.Controls.Add(Me.Button429)
        Me.GroupBox43.Controls.Add(Me.Button190)
        Me.GroupBox43.Controls.Add(Me.Button167)
        Me.GroupBox43.Controls.Add(Me.CheckBox94)
        Me.GroupBox43.Controls.Add(Me.CheckBox95)
        Me.GroupBox43.Controls.Add(Me.ComboBox38)
        Me.GroupBox43.Controls.Add(Me.Label167)
        Me.GroupBox43.Controls.Add(Me.TextBox92)
        Me.GroupBox43.Controls.Add(Me.Label169)
        Me.GroupBox43.Controls.Add(Me.Button136)
        Me.GroupBox43.Controls.Add(Me.dgv多组两码合差不进位)
        Me.GroupBox43.Controls.Add(Me.Button137)
        Me.GroupBox43.Controls.Add(Me.Button138)
        Me.GroupBox43.Controls.Add(Me.Button139)
        Me.GroupBox43.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox43.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(367, 475)
        Me.GroupBox43.TabIndex = 54
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "规则"
        Me.Panel24.Controls.Add(Me.Panel25)
        Me.Panel24.Controls.Add(Me.Panel26)
        Me.Panel24.Location = New System.Drawing.Point(2, 384)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(360, 88)
        Me.Panel24.TabIndex = 98
        Me.Panel24.Tag = "组选规则"
        Me.Panel25.Controls.Add(Me.NumericUpDown40)
        Me.Panel25.Controls.Add(Me.Label158)
        Me.Panel25.Controls.Add(Me.Label159)
        Me.Panel25.Controls.Add(Me.NumericUpDown41)
        Me.Panel25.Controls.Add(Me.NumericUpDown42)
        Me.Panel25.Controls.Add(Me.NumericUpDown43)
        Me.Panel25.Controls.Add(Me.Label161)
        Me.Panel25.Controls.Add(Me.Label163)
        Me.Panel25.Controls.Add(Me.Label260)
        Me.Panel25.Controls.Add(Me.NumericUpDown191)
        Me.Panel25.Controls.Add(Me.NumericUpDown192)
        Me.Panel25.Controls.Add(Me.Label261)
        Me.Panel25.Controls.Add(Me.Label262)
        Me.Panel25.Controls.Add(Me.Label263)
        Me.Panel25.Controls.Add(Me.NumericUpDown193)
        Me.Panel25.Controls.Add(Me.NumericUpDown194)
        Me.Panel25.Controls.Add(Me.NumericUpDown195)
        Me.Panel25.Controls.Add(Me.Label264)
        Me.Panel25.Controls.Add(Me.NumericUpDown196)
        Me.Panel25.Controls.Add(Me.NumericUpDown197)
        Me.Panel25.Controls.Add(Me.NumericUpDown198)
        Me.Panel25.Controls.Add(Me.Label265)
        Me.Panel25.Controls.Add(Me.Label266)
        Me.Panel25.Controls.Add(Me.Label267)
        Me.Panel25.Location = New System.Drawing.Point(1, 3)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(355, 78)
        Me.Panel25.TabIndex = 35
        Me.Panel25.Tag = "合码"
        Me.NumericUpDown40.Location = New System.Drawing.Point(298, 51)
        Me.NumericUpDown40.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown40.TabIndex = 64
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label158.Location = New System.Drawing.Point(2, 7)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(59, 12)
        Me.Label158.TabIndex = 17
        Me.Label158.Text = "千包精码"
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label159.Location = New System.Drawing.Point(115, 7)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(11, 12)
        Me.Label159.TabIndex = 32
        Me.Label159.Text = "："
        Me.NumericUpDown41.Location = New System.Drawing.Point(233, 51)
        Me.NumericUpDown41.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown41.TabIndex = 63
        Me.NumericUpDown42.Location = New System.Drawing.Point(61, 3)
        Me.NumericUpDown42.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown42.TabIndex = 37
        Me.NumericUpDown43.Location = New System.Drawing.Point(126, 3)
        Me.NumericUpDown43.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown43.TabIndex = 38
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label161.Location = New System.Drawing.Point(180, 7)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(53, 12)
        Me.Label161.TabIndex = 39
        Me.Label161.Text = "百包精码"
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label163.Location = New System.Drawing.Point(287, 55)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(11, 12)
        Me.Label163.TabIndex = 62
        Me.Label163.Text = "："
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label260.Location = New System.Drawing.Point(287, 7)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(11, 12)
        Me.Label260.TabIndex = 40
        Me.Label260.Text = "："
        Me.NumericUpDown191.Location = New System.Drawing.Point(233, 3)
        Me.NumericUpDown191.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown191.Name = "NumericUpDown191"
        Me.NumericUpDown191.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown191.TabIndex = 41
        Me.NumericUpDown192.Location = New System.Drawing.Point(298, 3)
        Me.NumericUpDown192.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown192.Name = "NumericUpDown192"
        Me.NumericUpDown192.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown192.TabIndex = 42
        Me.Label261.AutoSize = True
        Me.Label261.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label261.Location = New System.Drawing.Point(8, 31)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(53, 12)
        Me.Label261.TabIndex = 49
        Me.Label261.Text = "十包精码"
        Me.Label262.AutoSize = True
        Me.Label262.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label262.Location = New System.Drawing.Point(186, 55)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(47, 12)
        Me.Label262.TabIndex = 61
        Me.Label262.Text = "豹子合码"
        Me.Label263.AutoSize = True
        Me.Label263.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label263.Location = New System.Drawing.Point(115, 31)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(11, 12)
        Me.Label263.TabIndex = 50
        Me.Label263.Text = "："
        Me.NumericUpDown193.Location = New System.Drawing.Point(61, 27)
        Me.NumericUpDown193.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown193.Name = "NumericUpDown193"
        Me.NumericUpDown193.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown193.TabIndex = 51
        Me.NumericUpDown194.Location = New System.Drawing.Point(126, 27)
        Me.NumericUpDown194.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown194.Name = "NumericUpDown194"
        Me.NumericUpDown194.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown194.TabIndex = 52
        Me.NumericUpDown195.Location = New System.Drawing.Point(126, 51)
        Me.NumericUpDown195.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown195.Name = "NumericUpDown195"
        Me.NumericUpDown195.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown195.TabIndex = 60
        Me.Label264.AutoSize = True
        Me.Label264.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label264.Location = New System.Drawing.Point(180, 31)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(53, 12)
        Me.Label264.TabIndex = 53
        Me.Label264.Text = "个包精码"
        Me.NumericUpDown196.Location = New System.Drawing.Point(298, 27)
        Me.NumericUpDown196.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown196.Name = "NumericUpDown196"
        Me.NumericUpDown196.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown196.TabIndex = 56
        Me.NumericUpDown197.Location = New System.Drawing.Point(61, 51)
        Me.NumericUpDown197.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown197.Name = "NumericUpDown197"
        Me.NumericUpDown197.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown197.TabIndex = 59
        Me.NumericUpDown198.Location = New System.Drawing.Point(233, 27)
        Me.NumericUpDown198.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown198.Name = "NumericUpDown198"
        Me.NumericUpDown198.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown198.TabIndex = 55
        Me.Label265.AutoSize = True
        Me.Label265.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label265.Location = New System.Drawing.Point(287, 31)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(11, 12)
        Me.Label265.TabIndex = 54
        Me.Label265.Text = "："
        Me.Label266.AutoSize = True
        Me.Label266.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label266.Location = New System.Drawing.Point(8, 55)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(53, 12)
        Me.Label266.TabIndex = 57
        Me.Label266.Text = "白板个数"
        Me.Label267.AutoSize = True
        Me.Label267.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label267.Location = New System.Drawing.Point(115, 55)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(11, 12)
        Me.Label267.TabIndex = 58
        Me.Label267.Text = "："
        Me.Panel26.Controls.Add(Me.Label268)
        Me.Panel26.Controls.Add(Me.Label269)
        Me.Panel26.Controls.Add(Me.NumericUpDown199)
        Me.Panel26.Controls.Add(Me.NumericUpDown200)
        Me.Panel26.Controls.Add(Me.Label270)
        Me.Panel26.Controls.Add(Me.Label271)
        Me.Panel26.Controls.Add(Me.NumericUpDown201)
        Me.Panel26.Controls.Add(Me.NumericUpDown202)
        Me.Panel26.Controls.Add(Me.NumericUpDown203)
        Me.Panel26.Controls.Add(Me.Label272)
        Me.Panel26.Controls.Add(Me.NumericUpDown204)
        Me.Panel26.Controls.Add(Me.Label273)
        Me.Panel26.Controls.Add(Me.Label274)
        Me.Panel26.Controls.Add(Me.NumericUpDown205)
        Me.Panel26.Controls.Add(Me.Label275)
        Me.Panel26.Controls.Add(Me.NumericUpDown206)
        Me.Panel26.Location = New System.Drawing.Point(2, 3)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(355, 55)
        Me.Panel26.TabIndex = 34
        Me.Panel26.Tag = "合差"
        Me.Label268.AutoSize = True
        Me.Label268.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label268.Location = New System.Drawing.Point(7, 8)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(53, 12)
        Me.Label268.TabIndex = 17
        Me.Label268.Text = "个包合差"
        Me.Label269.AutoSize = True
        Me.Label269.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label269.Location = New System.Drawing.Point(114, 8)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(11, 12)
        Me.Label269.TabIndex = 32
        Me.Label269.Text = "："
        Me.NumericUpDown199.Location = New System.Drawing.Point(60, 4)
        Me.NumericUpDown199.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown199.Name = "NumericUpDown199"
        Me.NumericUpDown199.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown199.TabIndex = 37
        Me.NumericUpDown200.Location = New System.Drawing.Point(125, 4)
        Me.NumericUpDown200.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown200.Name = "NumericUpDown200"
        Me.NumericUpDown200.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown200.TabIndex = 38
        Me.Label270.AutoSize = True
        Me.Label270.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label270.Location = New System.Drawing.Point(181, 8)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(53, 12)
        Me.Label270.TabIndex = 39
        Me.Label270.Text = "百包合差"
        Me.Label271.AutoSize = True
        Me.Label271.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label271.Location = New System.Drawing.Point(288, 8)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(11, 12)
        Me.Label271.TabIndex = 40
        Me.Label271.Text = "："
        Me.NumericUpDown201.Location = New System.Drawing.Point(234, 4)
        Me.NumericUpDown201.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown201.Name = "NumericUpDown201"
        Me.NumericUpDown201.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown201.TabIndex = 41
        Me.NumericUpDown202.Location = New System.Drawing.Point(299, 4)
        Me.NumericUpDown202.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown202.Name = "NumericUpDown202"
        Me.NumericUpDown202.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown202.TabIndex = 42
        Me.NumericUpDown203.Location = New System.Drawing.Point(299, 28)
        Me.NumericUpDown203.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown203.Name = "NumericUpDown203"
        Me.NumericUpDown203.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown203.TabIndex = 56
        Me.Label272.AutoSize = True
        Me.Label272.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label272.Location = New System.Drawing.Point(13, 32)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(47, 12)
        Me.Label272.TabIndex = 49
        Me.Label272.Text = "豹子和差"
        Me.NumericUpDown204.Location = New System.Drawing.Point(234, 28)
        Me.NumericUpDown204.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown204.Name = "NumericUpDown204"
        Me.NumericUpDown204.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown204.TabIndex = 55
        Me.Label273.AutoSize = True
        Me.Label273.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label273.Location = New System.Drawing.Point(114, 32)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(11, 12)
        Me.Label273.TabIndex = 50
        Me.Label273.Text = "："
        Me.Label274.AutoSize = True
        Me.Label274.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label274.Location = New System.Drawing.Point(288, 32)
        Me.Label274.Name = "Label274"
    End Sub
End Class
