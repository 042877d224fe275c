Imports System.Math
Imports updt.AutoUpdate
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " 代码由 Windows 窗体设计器生成 "
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart29()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CheckBox24.Location = New System.Drawing.Point(577, 6)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(228, 16)
        Me.CheckBox24.TabIndex = 55
        Me.CheckBox24.Text = "        只显示当期小数比例最高的小数主球"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'Button99
        '
        Me.Button99.Location = New System.Drawing.Point(80, 538)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(89, 23)
        Me.Button99.TabIndex = 54
        Me.Button99.Text = "导出选中球"
        Me.Button99.UseVisualStyleBackColor = True
        '
        'Label549
        '
        Me.Label549.AutoSize = True
        Me.Label549.Location = New System.Drawing.Point(769, 315)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(53, 12)
        Me.Label549.TabIndex = 53
        Me.Label549.Text = "次数限制"
        '
        'NumericUpDown304
        '
        Me.NumericUpDown304.Location = New System.Drawing.Point(714, 311)
        Me.NumericUpDown304.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown304.Name = "NumericUpDown304"
        Me.NumericUpDown304.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown304.TabIndex = 52
        '
        'Label548
        '
        Me.Label548.AutoSize = True
        Me.Label548.Location = New System.Drawing.Point(703, 315)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(11, 12)
        Me.Label548.TabIndex = 51
        Me.Label548.Text = "~"
        '
        'NumericUpDown303
        '
        Me.NumericUpDown303.Location = New System.Drawing.Point(648, 311)
        Me.NumericUpDown303.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown303.Name = "NumericUpDown303"
        Me.NumericUpDown303.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown303.TabIndex = 50
        '
        'Label547
        '
        Me.Label547.AutoSize = True
        Me.Label547.Location = New System.Drawing.Point(607, 315)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(41, 12)
        Me.Label547.TabIndex = 49
        Me.Label547.Text = "断次:"
        '
        'CheckBox187
        '
        Me.CheckBox187.AutoSize = True
        Me.CheckBox187.Location = New System.Drawing.Point(751, 350)
        Me.CheckBox187.Name = "CheckBox187"
        Me.CheckBox187.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox187.TabIndex = 48
        Me.CheckBox187.Text = "不显示数字"
        Me.CheckBox187.UseVisualStyleBackColor = True
        '
        'Button462
        '
        Me.Button462.Location = New System.Drawing.Point(749, 373)
        Me.Button462.Name = "Button462"
        Me.Button462.Size = New System.Drawing.Size(89, 23)
        Me.Button462.TabIndex = 47
        Me.Button462.Text = "数据分析"
        Me.Button462.UseVisualStyleBackColor = True
        '
        'CheckBox172
        '
        Me.CheckBox172.AutoSize = True
        Me.CheckBox172.Location = New System.Drawing.Point(339, 350)
        Me.CheckBox172.Name = "CheckBox172"
        Me.CheckBox172.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox172.TabIndex = 46
        Me.CheckBox172.Text = "不显示数字"
        Me.CheckBox172.UseVisualStyleBackColor = True
        '
        'Button461
        '
        Me.Button461.Location = New System.Drawing.Point(339, 372)
        Me.Button461.Name = "Button461"
        Me.Button461.Size = New System.Drawing.Size(89, 23)
        Me.Button461.TabIndex = 45
        Me.Button461.Text = "数据分析"
        Me.Button461.UseVisualStyleBackColor = True
        '
        'Label546
        '
        Me.Label546.AutoSize = True
        Me.Label546.Location = New System.Drawing.Point(343, 509)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(47, 24)
        Me.Label546.TabIndex = 44
        Me.Label546.Text = "导出至Access数据库文件中"
        '
        'Button450
        '
        Me.Button450.Location = New System.Drawing.Point(339, 401)
        Me.Button450.Name = "Button450"
        Me.Button450.Size = New System.Drawing.Size(89, 23)
        Me.Button450.TabIndex = 43
        Me.Button450.Text = "导出"
        Me.Button450.UseVisualStyleBackColor = True
        '
        'CheckBox144
        '
        Me.CheckBox144.AutoSize = True
        Me.CheckBox144.Location = New System.Drawing.Point(649, 27)
        Me.CheckBox144.Name = "CheckBox144"
        Me.CheckBox144.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox144.TabIndex = 42
        Me.CheckBox144.Text = "自动复制"
        Me.CheckBox144.UseVisualStyleBackColor = True
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(339, 455)
        Me.TextBox94.MaxLength = 3
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(69, 21)
        Me.TextBox94.TabIndex = 41
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("苹方-简", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label212.Location = New System.Drawing.Point(343, 443)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(53, 12)
        Me.Label212.TabIndex = 40
        Me.Label212.Text = "标题前缀"
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(339, 476)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(89, 33)
        Me.Button58.TabIndex = 39
        Me.Button58.Text = "生成数据文件"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox46.Location = New System.Drawing.Point(575, 64)
        Me.TextBox46.Multiline = True
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox46.Size = New System.Drawing.Size(263, 231)
        Me.TextBox46.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox51)
        Me.GroupBox3.Location = New System.Drawing.Point(434, 345)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(314, 188)
        Me.GroupBox3.TabIndex = 23
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "（追加）按所选胆码数,并且选择主球的复式"
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox51.Location = New System.Drawing.Point(3, 17)
        Me.TextBox51.Multiline = True
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox51.Size = New System.Drawing.Size(308, 168)
        Me.TextBox51.TabIndex = 0
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Location = New System.Drawing.Point(577, 27)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox58.TabIndex = 22
        Me.CheckBox58.Text = "自动复制"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'Button114
        '
        Me.Button114.Location = New System.Drawing.Point(515, 310)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(75, 23)
        Me.Button114.TabIndex = 20
        Me.Button114.Text = "全未出"
        Me.Button114.UseVisualStyleBackColor = True
        '
        'Button115
        '
        Me.Button115.Location = New System.Drawing.Point(434, 310)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(75, 23)
        Me.Button115.TabIndex = 19
        Me.Button115.Text = "全已出"
        Me.Button115.UseVisualStyleBackColor = True
        '
        'Button112
        '
        Me.Button112.Location = New System.Drawing.Point(256, 310)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(75, 23)
        Me.Button112.TabIndex = 18
        Me.Button112.Text = "全未出"
        Me.Button112.UseVisualStyleBackColor = True
        '
        'Button113
        '
        Me.Button113.Location = New System.Drawing.Point(175, 310)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(75, 23)
        Me.Button113.TabIndex = 17
        Me.Button113.Text = "全已出"
        Me.Button113.UseVisualStyleBackColor = True
        '
        'Button111
        '
        Me.Button111.Location = New System.Drawing.Point(94, 310)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(75, 23)
        Me.Button111.TabIndex = 16
        Me.Button111.Text = "全选"
        Me.Button111.UseVisualStyleBackColor = True
        '
        'Button110
        '
        Me.Button110.Location = New System.Drawing.Point(13, 310)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(75, 23)
        Me.Button110.TabIndex = 15
        Me.Button110.Text = "反选"
        Me.Button110.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox50)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 345)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(323, 188)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "按所选的三元号码,并且选择主球的复式"
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox50.Location = New System.Drawing.Point(3, 17)
        Me.TextBox50.Multiline = True
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox50.Size = New System.Drawing.Size(317, 168)
        Me.TextBox50.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.dgv过滤记录)
        Me.GroupBox6.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(562, 289)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "各列关连表中使用频繁的号码组"
        '
        'dgv过滤记录
        '
        Me.dgv过滤记录.AllowUserToAddRows = False
        Me.dgv过滤记录.AllowUserToDeleteRows = False
        Me.dgv过滤记录.AllowUserToResizeColumns = False
        Me.dgv过滤记录.AllowUserToResizeRows = False
        Me.dgv过滤记录.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv过滤记录.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("苹方-简", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv过滤记录.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgv过滤记录.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv过滤记录.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column13, Me.DataGridViewTextBoxColumn12, Me.Column7, Me.Column5, Me.Column12})
        Me.dgv过滤记录.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv过滤记录.EnableHeadersVisualStyles = False
        Me.dgv过滤记录.Location = New System.Drawing.Point(3, 17)
        Me.dgv过滤记录.Name = "dgv过滤记录"
        Me.dgv过滤记录.ReadOnly = True
        Me.dgv过滤记录.RowHeadersVisible = False
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.dgv过滤记录.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.dgv过滤记录.RowTemplate.Height = 18
        Me.dgv过滤记录.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv过滤记录.Size = New System.Drawing.Size(556, 269)
        Me.dgv过滤记录.TabIndex = 37
        '
        'Column13
        '
        Me.Column13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column13.HeaderText = "序号"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.Width = 40
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn12.FillWeight = 311.8332!
        Me.DataGridViewTextBoxColumn12.HeaderText = "中出组"
        Me.DataGridViewTextBoxColumn12.Name = "中出组"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn12.Width = 118
        '
        'Column7
        '
        Me.Column7.FillWeight = 146.3613!
        Me.Column7.HeaderText = "中出组号码"
        Me.Column7.Name = "中出组号码"
        Me.Column7.ReadOnly = True
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column5
        '
        Me.Column5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column5.FillWeight = 36.22102!
        Me.Column5.HeaderText = "频次"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column5.Width = 20
        '
        'Column12
        '
        Me.Column12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column12.FillWeight = 72.17744!
        Me.Column12.HeaderText = "序号"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column12.Width = 40
        '
        'TabPage40
        '
        Me.TabPage40.Controls.Add(Me.NumericUpDown373)
        Me.TabPage40.Controls.Add(Me.Label675)
        Me.TabPage40.Controls.Add(Me.NumericUpDown374)
        Me.TabPage40.Controls.Add(Me.Button146)
        Me.TabPage40.Controls.Add(Me.Button583)
        Me.TabPage40.Controls.Add(Me.Button581)
        Me.TabPage40.Controls.Add(Me.RadioButton172)
        Me.TabPage40.Controls.Add(Me.RadioButton171)
        Me.TabPage40.Controls.Add(Me.Label673)
        Me.TabPage40.Controls.Add(Me.ComboBox103)
        Me.TabPage40.Controls.Add(Me.CheckBox237)
        Me.TabPage40.Controls.Add(Me.Button582)
        Me.TabPage40.Controls.Add(Me.NumericUpDown大底走势统计期数)
        Me.TabPage40.Controls.Add(Me.Label670)
        Me.TabPage40.Controls.Add(Me.GroupBox165)
        Me.TabPage40.Controls.Add(Me.Button578)
        Me.TabPage40.Controls.Add(Me.Button579)
        Me.TabPage40.Controls.Add(Me.Button580)
        Me.TabPage40.Controls.Add(Me.GroupBox164)
        Me.TabPage40.Location = New System.Drawing.Point(4, 49)
        Me.TabPage40.Name = "TabPage40"
        Me.TabPage40.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage40.Size = New System.Drawing.Size(844, 577)
        Me.TabPage40.TabIndex = 25
        Me.TabPage40.Text = "大底走势统计"
        Me.TabPage40.UseVisualStyleBackColor = True
        '
        'NumericUpDown373
        '
        Me.NumericUpDown373.Location = New System.Drawing.Point(328, 236)
        Me.NumericUpDown373.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown373.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown373.Name = "NumericUpDown373"
        Me.NumericUpDown373.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown373.TabIndex = 102
        Me.NumericUpDown373.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label675
        '
        Me.Label675.AutoSize = True
        Me.Label675.Location = New System.Drawing.Point(317, 240)
        Me.Label675.Name = "Label675"
        Me.Label675.Size = New System.Drawing.Size(11, 12)
        Me.Label675.TabIndex = 101
        Me.Label675.Text = "~"
        '
        'NumericUpDown374
        '
        Me.NumericUpDown374.Location = New System.Drawing.Point(263, 236)
        Me.NumericUpDown374.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown374.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown374.Name = "NumericUpDown374"
        Me.NumericUpDown374.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown374.TabIndex = 100
        Me.NumericUpDown374.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button146
        '
        Me.Button146.Location = New System.Drawing.Point(388, 236)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(61, 21)
        Me.Button146.TabIndex = 99
        Me.Button146.Text = "分析"
        Me.Button146.UseVisualStyleBackColor = True
        '
        'Button583
        '
        Me.Button583.Location = New System.Drawing.Point(777, 57)
        Me.Button583.Name = "Button583"
        Me.Button583.Size = New System.Drawing.Size(61, 28)
        Me.Button583.TabIndex = 88
        Me.Button583.Text = "分析"
        Me.Button583.UseVisualStyleBackColor = True
        '
        'Button581
        '
        Me.Button581.ForeColor = System.Drawing.Color.Blue
        Me.Button581.Location = New System.Drawing.Point(726, 217)
        Me.Button581.Name = "Button581"
        Me.Button581.Size = New System.Drawing.Size(105, 28)
        Me.Button581.TabIndex = 87
        Me.Button581.Text = "下期预测"
        Me.Button581.UseVisualStyleBackColor = True
        '
        'RadioButton172
        '
        Me.RadioButton172.AutoSize = True
        Me.RadioButton172.Location = New System.Drawing.Point(783, 201)
        Me.RadioButton172.Name = "RadioButton172"
        Me.RadioButton172.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton172.TabIndex = 86
        Me.RadioButton172.Text = "个数"
        Me.RadioButton172.UseVisualStyleBackColor = True
        '
        'RadioButton171
        '
        Me.RadioButton171.AutoSize = True
        Me.RadioButton171.Checked = True
        Me.RadioButton171.Location = New System.Drawing.Point(730, 201)
        Me.RadioButton171.Name = "RadioButton171"
        Me.RadioButton171.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton171.TabIndex = 85
        Me.RadioButton171.TabStop = True
        Me.RadioButton171.Text = "球数"
        Me.RadioButton171.UseVisualStyleBackColor = True
        '
        'Label673
        '
        Me.Label673.AutoSize = True
        Me.Label673.Location = New System.Drawing.Point(746, 160)
        Me.Label673.Name = "Label673"
        Me.Label673.Size = New System.Drawing.Size(53, 12)
        Me.Label673.TabIndex = 84
        Me.Label673.Text = "统计方式"
        '
        'ComboBox103
        '
        Me.ComboBox103.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox103.FormattingEnabled = True
        Me.ComboBox103.Location = New System.Drawing.Point(726, 175)
        Me.ComboBox103.Name = "ComboBox103"
        Me.ComboBox103.Size = New System.Drawing.Size(102, 20)
        Me.ComboBox103.TabIndex = 83
        '
        'CheckBox237
        '
        Me.CheckBox237.AutoSize = True
        Me.CheckBox237.Location = New System.Drawing.Point(727, 249)
        Me.CheckBox237.Name = "CheckBox237"
        Me.CheckBox237.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox237.TabIndex = 81
        Me.CheckBox237.Text = "是否显示大底"
        Me.CheckBox237.UseVisualStyleBackColor = True
        '
        'Button582
        '
        Me.Button582.Location = New System.Drawing.Point(714, 91)
        Me.Button582.Name = "Button582"
        Me.Button582.Size = New System.Drawing.Size(124, 39)
        Me.Button582.TabIndex = 65
        Me.Button582.Text = "追加大底走势"
        Me.Button582.UseVisualStyleBackColor = True
        '
        'NumericUpDown大底走势统计期数
        '
        Me.NumericUpDown大底走势统计期数.Location = New System.Drawing.Point(777, 136)
        Me.NumericUpDown大底走势统计期数.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown大底走势统计期数.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown大底走势统计期数.Name = "NumericUpDown大底走势统计期数"
        Me.NumericUpDown大底走势统计期数.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown大底走势统计期数.TabIndex = 57
        Me.NumericUpDown大底走势统计期数.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label670
        '
        Me.Label670.AutoSize = True
        Me.Label670.Location = New System.Drawing.Point(724, 140)
        Me.Label670.Name = "Label670"
        Me.Label670.Size = New System.Drawing.Size(53, 12)
        Me.Label670.TabIndex = 56
        Me.Label670.Text = "统计期数"
        '
        'GroupBox165
        '
        Me.GroupBox165.Controls.Add(Me.dgv大底走势)
        Me.GroupBox165.Location = New System.Drawing.Point(6, 263)
        Me.GroupBox165.Name = "GroupBox165"
        Me.GroupBox165.Size = New System.Drawing.Size(832, 282)
        Me.GroupBox165.TabIndex = 52
        Me.GroupBox165.TabStop = False
        Me.GroupBox165.Text = "大底走势"
        '
        'dgv大底走势
        '
        Me.dgv大底走势.AllowDrop = True
        Me.dgv大底走势.AllowUserToAddRows = False
        Me.dgv大底走势.AllowUserToResizeRows = False
        Me.dgv大底走势.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv大底走势.BackgroundColor = System.Drawing.Color.White
        Me.dgv大底走势.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.Font = New System.Drawing.Font("苹方-简", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv大底走势.DefaultCellStyle = DataGridViewCellStyle17
        Me.dgv大底走势.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv大底走势.Location = New System.Drawing.Point(3, 17)
        Me.dgv大底走势.Name = "dgv大底走势"
        Me.dgv大底走势.ReadOnly = True
        Me.dgv大底走势.RowHeadersVisible = False
        Me.dgv大底走势.RowTemplate.Height = 20
        Me.dgv大底走势.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgv大底走势.Size = New System.Drawing.Size(826, 262)
        Me.dgv大底走势.TabIndex = 1
        '
        'Button578
        '
        Me.Button578.Location = New System.Drawing.Point(714, 57)
        Me.Button578.Name = "Button578"
        Me.Button578.Size = New System.Drawing.Size(61, 28)
        Me.Button578.TabIndex = 51
        Me.Button578.Text = "清空"
        Me.Button578.UseVisualStyleBackColor = True
        '
        'Button579
        '
        Me.Button579.Location = New System.Drawing.Point(777, 22)
        Me.Button579.Name = "Button579"
        Me.Button579.Size = New System.Drawing.Size(61, 28)
        Me.Button579.TabIndex = 50
        Me.Button579.Text = "上移"
        Me.Button579.UseVisualStyleBackColor = True
        '
        'Button580
        '
        Me.Button580.Location = New System.Drawing.Point(714, 22)
        Me.Button580.Name = "Button580"
        Me.Button580.Size = New System.Drawing.Size(61, 28)
        Me.Button580.TabIndex = 49
        Me.Button580.Text = "下移"
        Me.Button580.UseVisualStyleBackColor = True
        '
        'GroupBox164
        '
        Me.GroupBox164.Controls.Add(Me.dgv大底走势导入)
        Me.GroupBox164.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox164.Name = "GroupBox164"
        Me.GroupBox164.Size = New System.Drawing.Size(702, 224)
        Me.GroupBox164.TabIndex = 48
        Me.GroupBox164.TabStop = False
        Me.GroupBox164.Text = "待导入大底走势"
        '
        'dgv大底走势导入
        '
        Me.dgv大底走势导入.AllowDrop = True
        Me.dgv大底走势导入.AllowUserToAddRows = False
        Me.dgv大底走势导入.AllowUserToResizeRows = False
        Me.dgv大底走势导入.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv大底走势导入.BackgroundColor = System.Drawing.Color.White
        Me.dgv大底走势导入.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv大底走势导入.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn127, Me.DataGridViewTextBoxColumn128, Me.DataGridViewTextBoxColumn129, Me.Column34, Me.Column36, Me.Column37, Me.Column38, Me.Column40, Me.Column39})
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Font = New System.Drawing.Font("苹方-简", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv大底走势导入.DefaultCellStyle = DataGridViewCellStyle20
        Me.dgv大底走势导入.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv大底走势导入.Location = New System.Drawing.Point(3, 17)
        Me.dgv大底走势导入.Name = "dgv大底走势导入"
        Me.dgv大底走势导入.RowHeadersVisible = False
        Me.dgv大底走势导入.RowTemplate.Height = 20
        Me.dgv大底走势导入.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv大底走势导入.Size = New System.Drawing.Size(696, 204)
        Me.dgv大底走势导入.TabIndex = 1
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn126.FillWeight = 76.36552!
        Me.DataGridViewTextBoxColumn126.HeaderText = "序号"
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn126.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn126.Width = 35
        '
        'DataGridViewTextBoxColumn127
        '
        Me.DataGridViewTextBoxColumn127.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn127.FillWeight = 76.36552!
        Me.DataGridViewTextBoxColumn127.HeaderText = "单元格名称"
        Me.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn127.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn128.FillWeight = 76.36552!
        Me.DataGridViewTextBoxColumn128.HeaderText = "单元格中奖号码"
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn129
        '
        Me.DataGridViewTextBoxColumn129.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn129.FillWeight = 76.36552!
        Me.DataGridViewTextBoxColumn129.HeaderText = "频次"
        Me.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn129.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn129.Width = 40
        '
        'Column34
        '
        Me.Column34.HeaderText = "单元格遗漏"
        Me.Column34.Name = "Column34"
        Me.Column34.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column36
        '
        Me.Column36.HeaderText = "单元格联中次数"
        Me.Column36.Name = "Column36"
        Me.Column36.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column37
        '
        Me.Column37.HeaderText = "单元格联不中次数"
        Me.Column37.Name = "Column37"
        Me.Column37.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column38
        '
        Me.Column38.HeaderText = "单元格当前连不中次数"
        Me.Column38.Name = "Column38"
        Me.Column38.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column40
        '
        Me.Column40.HeaderText = "单元格中奖率"
        Me.Column40.Name = "Column40"
        '
        'Column39
        '
        Me.Column39.HeaderText = "单元格近期趋势"
        Me.Column39.Name = "Column39"
        Me.Column39.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "文本文件(*.txt)|*.txt"
        Me.OpenFileDialog1.Title = "选择文件"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "文本文件(*.txt)|*.txt"
        Me.SaveFileDialog1.Title = "指定保存路径"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Filter = "xtxt(*.xtxt)|*.xtxt"
        Me.OpenFileDialog2.Multiselect = True
        Me.OpenFileDialog2.Title = "选择文件"
        '
        'CheckBox66
        '
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Location = New System.Drawing.Point(888, 484)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(102, 16)
        Me.CheckBox66.TabIndex = 27
        Me.CheckBox66.Text = "显示至第一个"
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Location = New System.Drawing.Point(888, 510)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox67.TabIndex = 28
        Me.CheckBox67.Text = "显示至最后一个"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'RadioButton101
        '
        Me.RadioButton101.AutoSize = True
        Me.RadioButton101.Checked = True
        Me.RadioButton101.Location = New System.Drawing.Point(3, 3)
        Me.RadioButton101.Name = "RadioButton101"
        Me.RadioButton101.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton101.TabIndex = 29
        Me.RadioButton101.TabStop = True
        Me.RadioButton101.Text = "球数"
        Me.RadioButton101.UseVisualStyleBackColor = True
        '
        'RadioButton102
        '
        Me.RadioButton102.AutoSize = True
        Me.RadioButton102.Location = New System.Drawing.Point(50, 3)
        Me.RadioButton102.Name = "RadioButton102"
        Me.RadioButton102.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton102.TabIndex = 30
        Me.RadioButton102.Text = "个数"
        Me.RadioButton102.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.RadioButton101)
        Me.Panel15.Controls.Add(Me.RadioButton102)
        Me.Panel15.Location = New System.Drawing.Point(872, 108)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(108, 21)
        Me.Panel15.TabIndex = 31
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("苹方-简", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label58.Location = New System.Drawing.Point(60, 31)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(11, 12)
        Me.Label58.TabIndex = 32
        Me.Label58.Text = "~"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(900, 593)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(29, 12)
        Me.Label71.TabIndex = 35
        Me.Label71.Text = "频次"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(929, 589)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(41, 21)
        Me.TextBox47.TabIndex = 36
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.Filter = "xtxt(*.xtxt)|*.xtxt"
        '
        'OpenFileDialog3
        '
        Me.OpenFileDialog3.Filter = "xtxt(*.xtxt)|*.xtxt"
        Me.OpenFileDialog3.Multiselect = True
        Me.OpenFileDialog3.Title = "选择文件"
        '
        'NumericUpDown66
        '
        Me.NumericUpDown66.Location = New System.Drawing.Point(6, 27)
        Me.NumericUpDown66.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown66.Name = "NumericUpDown66"
        Me.NumericUpDown66.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown66.TabIndex = 37
        '
        'NumericUpDown67
        '
        Me.NumericUpDown67.Location = New System.Drawing.Point(71, 27)
        Me.NumericUpDown67.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown67.Name = "NumericUpDown67"
        Me.NumericUpDown67.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown67.TabIndex = 38
        '
        'Timer1
        '
        Me.Timer1.Interval = 10000
        '
        'Timer2
        '
        Me.Timer2.Interval = 300000
        '
        'Timer3
        '
        Me.Timer3.Interval = 20000
        '
        'NumericUpDown299
        '
        Me.NumericUpDown299.Location = New System.Drawing.Point(71, 71)
        Me.NumericUpDown299.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown299.Name = "NumericUpDown299"
        Me.NumericUpDown299.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown299.TabIndex = 42
        '
        'NumericUpDown300
        '
        Me.NumericUpDown300.Location = New System.Drawing.Point(6, 71)
        Me.NumericUpDown300.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown300.Name = "NumericUpDown300"
        Me.NumericUpDown300.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown300.TabIndex = 41
        '
        'Label533
        '
        Me.Label533.AutoSize = True
        Me.Label533.Font = New System.Drawing.Font("苹方-简", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label533.Location = New System.Drawing.Point(60, 75)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(11, 12)
        Me.Label533.TabIndex = 40
        Me.Label533.Text = "~"
        '
        'Label539
        '
        Me.Label539.AutoSize = True
        Me.Label539.Font = New System.Drawing.Font("苹方-简", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label539.Location = New System.Drawing.Point(40, 55)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(53, 12)
    End Sub
#End Region
End Class
