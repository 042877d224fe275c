Imports System.Text
Imports Microsoft.Win32
Imports System.Math
Imports System.Security.Cryptography


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "//QQ-Window_Designer_GB02312"
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart28()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'TextBox145
        '
        Me.TextBox145.Size = New System.Drawing.Size(28, 21)
        Me.TextBox145.TabIndex = 60
        '
        'TextBox143
        '
        Me.TextBox143.Location = New System.Drawing.Point(391, 50)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(79, 21)
        Me.TextBox143.TabIndex = 63
        '
        'Label536
        '
        Me.Label536.AutoSize = True
        Me.Label536.Location = New System.Drawing.Point(281, 54)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(41, 12)
        Me.Label536.TabIndex = 59
        Me.Label536.Text = "单价："
        '
        'Label537
        '
        Me.Label537.AutoSize = True
        Me.Label537.Location = New System.Drawing.Point(212, 54)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(41, 12)
        Me.Label537.TabIndex = 58
        Me.Label537.Text = "起价："
        '
        'Button448
        '
        Me.Button448.Location = New System.Drawing.Point(375, 202)
        Me.Button448.Name = "Button448"
        Me.Button448.Size = New System.Drawing.Size(75, 23)
        Me.Button448.TabIndex = 27
        Me.Button448.Text = "退 出"
        Me.Button448.UseVisualStyleBackColor = True
        '
        'GroupBox135
        '
        Me.GroupBox135.Controls.Add(Me.MainDataGrid)
        Me.GroupBox135.Controls.Add(Me.QQ_Button1)
        Me.GroupBox135.Controls.Add(Me.QQ_Button2)
        Me.GroupBox135.Controls.Add(Me.Label538)
        Me.GroupBox135.Controls.Add(Me.QQ_Button3)
        Me.GroupBox135.Controls.Add(Me.QQ_Button4)
        Me.GroupBox135.Location = New System.Drawing.Point(456, 174)
        Me.GroupBox135.Name = "GroupBox135"
        Me.GroupBox135.Size = New System.Drawing.Size(368, 349)
        Me.GroupBox135.TabIndex = 20
        Me.GroupBox135.TabStop = False
        Me.GroupBox135.Text = StringResources.StringTable.GetString(57368)
        '
        'MainDataGrid
        '
        Me.MainDataGrid.AllowUserToAddRows = False
        Me.MainDataGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.MainDataGrid.BackgroundColor = System.Drawing.Color.White
        Me.MainDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn38, Me.DataGridViewTextBoxColumn85})
        Me.MainDataGrid.Location = New System.Drawing.Point(6, 22)
        Me.MainDataGrid.Name = "MainDataGrid"
        Me.MainDataGrid.RowHeadersVisible = False
        Me.MainDataGrid.RowTemplate.Height = 23
        Me.MainDataGrid.Size = New System.Drawing.Size(238, 298)
        Me.MainDataGrid.TabIndex = 1
        '
        'DataGridViewCheckBoxColumn38
        '
        Me.DataGridViewCheckBoxColumn38.HeaderText = StringResources.StringTable.GetString(57398)
        Me.DataGridViewCheckBoxColumn38.Name = "DataGridViewCheckBoxColumn38"
        Me.DataGridViewCheckBoxColumn38.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn38.Width = 37
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.HeaderText = StringResources.StringTable.GetString(57468)
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn85.Width = 59
        '
        'QQ_Button1
        '
        Me.QQ_Button1.Location = New System.Drawing.Point(250, 27)
        Me.QQ_Button1.Name = "QQ_Button1"
        Me.QQ_Button1.Size = New System.Drawing.Size(75, 32)
        Me.QQ_Button1.TabIndex = 2
        Me.QQ_Button1.Text = "登录账号"
        Me.QQ_Button1.UseVisualStyleBackColor = True
        '
        'QQ_Button2
        '
        Me.QQ_Button2.Location = New System.Drawing.Point(250, 65)
        Me.QQ_Button2.Name = "QQ_Button2"
        Me.QQ_Button2.Size = New System.Drawing.Size(75, 32)
        Me.QQ_Button2.TabIndex = 3
        Me.QQ_Button2.Text = "密码登录"
        Me.QQ_Button2.UseVisualStyleBackColor = True
        '
        'Label538
        '
        Me.Label538.AutoSize = True
        Me.Label538.ForeColor = System.Drawing.Color.Red
        Me.Label538.Location = New System.Drawing.Point(6, 323)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(275, 12)
        Me.Label538.TabIndex = 6
        Me.Label538.Text = StringResources.StringTable.GetString(57630)
        '
        'QQ_Button3
        '
        Me.QQ_Button3.Location = New System.Drawing.Point(250, 103)
        Me.QQ_Button3.Name = "QQ_Button3"
        Me.QQ_Button3.Size = New System.Drawing.Size(75, 32)
        Me.QQ_Button3.TabIndex = 4
        Me.QQ_Button3.Text = "移除账号"
        Me.QQ_Button3.UseVisualStyleBackColor = True
        '
        'QQ_Button4
        '
        Me.QQ_Button4.Enabled = False
        Me.QQ_Button4.Location = New System.Drawing.Point(250, 141)
        Me.QQ_Button4.Name = "QQ_Button4"
        Me.QQ_Button4.Size = New System.Drawing.Size(75, 32)
        Me.QQ_Button4.TabIndex = 5
        Me.QQ_Button4.Text = StringResources.StringTable.GetString(57748)
        Me.QQ_Button4.UseVisualStyleBackColor = True
        '
        'Button447
        '
        Me.Button447.Location = New System.Drawing.Point(375, 231)
        Me.Button447.Name = "Button447"
        Me.Button447.Size = New System.Drawing.Size(75, 23)
        Me.Button447.TabIndex = 26
        Me.Button447.Text = "发表心情"
        Me.Button447.UseVisualStyleBackColor = True
        '
        'GroupBox136
        '
        Me.GroupBox136.Controls.Add(Me.TextBox146)
        Me.GroupBox136.Location = New System.Drawing.Point(3, 146)
        Me.GroupBox136.Name = "GroupBox136"
        Me.GroupBox136.Size = New System.Drawing.Size(366, 118)
        Me.GroupBox136.TabIndex = 21
        Me.GroupBox136.TabStop = False
        Me.GroupBox136.Text = StringResources.StringTable.GetString(57808)
        '
        'TextBox146
        '
        Me.TextBox146.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox146.Location = New System.Drawing.Point(3, 17)
        Me.TextBox146.Multiline = True
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox146.Size = New System.Drawing.Size(360, 98)
        Me.TextBox146.TabIndex = 3
        '
        'GroupBox137
        '
        Me.GroupBox137.Controls.Add(Me.TextBox141)
        Me.GroupBox137.Location = New System.Drawing.Point(3, 270)
        Me.GroupBox137.Name = "GroupBox137"
        Me.GroupBox137.Size = New System.Drawing.Size(366, 256)
        Me.GroupBox137.TabIndex = 24
        Me.GroupBox137.TabStop = False
        Me.GroupBox137.Text = StringResources.StringTable.GetString(57880)
        '
        'TextBox141
        '
        Me.TextBox141.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox141.Location = New System.Drawing.Point(3, 17)
        Me.TextBox141.Multiline = True
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.ReadOnly = True
        Me.TextBox141.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox141.Size = New System.Drawing.Size(360, 236)
        Me.TextBox141.TabIndex = 3
        '
        'Button444
        '
        Me.Button444.Location = New System.Drawing.Point(375, 173)
        Me.Button444.Name = "Button444"
        Me.Button444.Size = New System.Drawing.Size(75, 23)
        Me.Button444.TabIndex = 22
        Me.Button444.Text = StringResources.StringTable.GetString(57938)
        Me.Button444.UseVisualStyleBackColor = True
        '
        'Button445
        '
        Me.Button445.Location = New System.Drawing.Point(375, 491)
        Me.Button445.Name = "Button445"
        Me.Button445.Size = New System.Drawing.Size(75, 23)
        Me.Button445.TabIndex = 23
        Me.Button445.Text = StringResources.StringTable.GetString(57972)
        Me.Button445.UseVisualStyleBackColor = True
        Me.Button445.Visible = False
        '
        'TabPage33
        '
        Me.TabPage33.Controls.Add(Me.CheckBox25)
        Me.TabPage33.Controls.Add(Me.Button596)
        Me.TabPage33.Controls.Add(Me.CheckBox239)
        Me.TabPage33.Controls.Add(Me.Button145)
        Me.TabPage33.Controls.Add(Me.CheckBox227)
        Me.TabPage33.Controls.Add(Me.NumericUpDown370)
        Me.TabPage33.Controls.Add(Me.Label669)
        Me.TabPage33.Controls.Add(Me.NumericUpDown369)
        Me.TabPage33.Controls.Add(Me.Label668)
        Me.TabPage33.Controls.Add(Me.NumericUpDown368)
        Me.TabPage33.Controls.Add(Me.Label667)
        Me.TabPage33.Controls.Add(Me.RadioButton170)
        Me.TabPage33.Controls.Add(Me.Button464)
        Me.TabPage33.Controls.Add(Me.Button456)
        Me.TabPage33.Controls.Add(Me.CheckBox152)
        Me.TabPage33.Controls.Add(Me.CheckBox151)
        Me.TabPage33.Controls.Add(Me.Button446)
        Me.TabPage33.Controls.Add(Me.Button455)
        Me.TabPage33.Controls.Add(Me.Button454)
        Me.TabPage33.Controls.Add(Me.NumericUpDown302)
        Me.TabPage33.Controls.Add(Me.Label543)
        Me.TabPage33.Controls.Add(Me.GroupBox139)
        Me.TabPage33.Controls.Add(Me.Button453)
        Me.TabPage33.Controls.Add(Me.GroupBox138)
        Me.TabPage33.Controls.Add(Me.Button42)
        Me.TabPage33.Controls.Add(Me.ComboBox75)
        Me.TabPage33.Controls.Add(Me.Label542)
        Me.TabPage33.Controls.Add(Me.RadioButton146)
        Me.TabPage33.Controls.Add(Me.RadioButton145)
        Me.TabPage33.Controls.Add(Me.NumericUpDown301)
        Me.TabPage33.Controls.Add(Me.Label541)
        Me.TabPage33.Controls.Add(Me.ComboBox74)
        Me.TabPage33.Controls.Add(Me.Label540)
        Me.TabPage33.Location = New System.Drawing.Point(4, 49)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage33.Size = New System.Drawing.Size(844, 577)
        Me.TabPage33.TabIndex = 17
        Me.TabPage33.Text = "资源提取"
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(663, 403)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(132, 16)
        Me.CheckBox25.TabIndex = 118
        Me.CheckBox25.Text = "保持原有的排列次序"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'Button596
        '
        Me.Button596.Location = New System.Drawing.Point(574, 400)
        Me.Button596.Name = "Button596"
        Me.Button596.Size = New System.Drawing.Size(89, 23)
        Me.Button596.TabIndex = 117
        Me.Button596.Text = StringResources.StringTable.GetString(58086)
        Me.Button596.UseVisualStyleBackColor = True
        '
        'CheckBox239
        '
        Me.CheckBox239.AutoSize = True
        Me.CheckBox239.Location = New System.Drawing.Point(3, 43)
        Me.CheckBox239.Name = "CheckBox239"
        Me.CheckBox239.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox239.TabIndex = 116
        Me.CheckBox239.Text = "序号区"
        Me.CheckBox239.UseVisualStyleBackColor = True
        '
        'Button145
        '
        Me.Button145.Location = New System.Drawing.Point(60, 66)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(92, 23)
        Me.Button145.TabIndex = 115
        Me.Button145.Text = "【重新开始】"
        Me.Button145.UseVisualStyleBackColor = True
        Me.Button145.Visible = False
        '
        'CheckBox227
        '
        Me.CheckBox227.AutoSize = True
        Me.CheckBox227.Location = New System.Drawing.Point(387, 44)
        Me.CheckBox227.Name = "CheckBox227"
        Me.CheckBox227.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox227.TabIndex = 114
        Me.CheckBox227.Text = "去重"
        Me.CheckBox227.UseVisualStyleBackColor = True
        '
        'NumericUpDown370
        '
        Me.NumericUpDown370.Location = New System.Drawing.Point(611, 11)
        Me.NumericUpDown370.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown370.Name = "NumericUpDown370"
        Me.NumericUpDown370.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown370.TabIndex = 31
        '
        'Label669
        '
        Me.Label669.AutoSize = True
        Me.Label669.Location = New System.Drawing.Point(662, 15)
        Me.Label669.Name = "Label669"
        Me.Label669.Size = New System.Drawing.Size(65, 12)
        Me.Label669.TabIndex = 30
        Me.Label669.Text = "序号位数："
        '
        'NumericUpDown369
        '
        Me.NumericUpDown369.Location = New System.Drawing.Point(782, 11)
        Me.NumericUpDown369.Name = "NumericUpDown369"
        Me.NumericUpDown369.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown369.TabIndex = 29
        Me.NumericUpDown369.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label668
        '
        Me.Label668.AutoSize = True
        Me.Label668.Location = New System.Drawing.Point(820, 15)
        Me.Label668.Name = "Label668"
        Me.Label668.Size = New System.Drawing.Size(11, 12)
        Me.Label668.TabIndex = 28
        Me.Label668.Text = "-"
        '
        'NumericUpDown368
        '
        Me.NumericUpDown368.Location = New System.Drawing.Point(727, 11)
        Me.NumericUpDown368.Name = "NumericUpDown368"
        Me.NumericUpDown368.Size = New System.Drawing.Size(38, 21)
        Me.NumericUpDown368.TabIndex = 27
        '
        'Label667
        '
        Me.Label667.AutoSize = True
        Me.Label667.Location = New System.Drawing.Point(765, 15)
        Me.Label667.Name = "Label667"
        Me.Label667.Size = New System.Drawing.Size(17, 12)
        Me.Label667.TabIndex = 26
        Me.Label667.Text = StringResources.StringTable.GetString(58390)
        '
        'RadioButton170
        '
        Me.RadioButton170.AutoSize = True
        Me.RadioButton170.Location = New System.Drawing.Point(597, 15)
        Me.RadioButton170.Name = "RadioButton170"
        Me.RadioButton170.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton170.TabIndex = 25
        Me.RadioButton170.UseVisualStyleBackColor = True
        '
        'Button464
        '
        Me.Button464.Location = New System.Drawing.Point(574, 198)
        Me.Button464.Name = "Button464"
        Me.Button464.Size = New System.Drawing.Size(89, 23)
        Me.Button464.TabIndex = 22
        Me.Button464.Text = StringResources.StringTable.GetString(58452)
        Me.Button464.UseVisualStyleBackColor = True
        '
        'Button456
        '
        Me.Button456.Location = New System.Drawing.Point(574, 130)
        Me.Button456.Name = "Button456"
        Me.Button456.Size = New System.Drawing.Size(89, 23)
        Me.Button456.TabIndex = 21
        Me.Button456.Text = StringResources.StringTable.GetString(58486)
        Me.Button456.UseVisualStyleBackColor = True
        '
        'CheckBox152
        '
        Me.CheckBox152.AutoSize = True
        Me.CheckBox152.Location = New System.Drawing.Point(663, 378)
        Me.CheckBox152.Name = "CheckBox152"
        Me.CheckBox152.Size = New System.Drawing.Size(132, 16)
        Me.CheckBox152.TabIndex = 20
        Me.CheckBox152.Text = "保持原有的排列次序"
        Me.CheckBox152.UseVisualStyleBackColor = True
        '
        'CheckBox151
        '
        Me.CheckBox151.AutoSize = True
        Me.CheckBox151.Location = New System.Drawing.Point(138, 44)
        Me.CheckBox151.Name = "CheckBox151"
        Me.CheckBox151.Size = New System.Drawing.Size(120, 16)
        Me.CheckBox151.TabIndex = 19
        Me.CheckBox151.Text = "勾选不删除代码区"
        Me.CheckBox151.UseVisualStyleBackColor = True
        '
        'Button446
        '
        Me.Button446.Location = New System.Drawing.Point(306, 40)
        Me.Button446.Name = "Button446"
        Me.Button446.Size = New System.Drawing.Size(75, 23)
        Me.Button446.TabIndex = 11
        Me.Button446.Text = StringResources.StringTable.GetString(58592)
        Me.Button446.UseVisualStyleBackColor = True
        '
        'Button455
        '
        Me.Button455.Location = New System.Drawing.Point(574, 374)
        Me.Button455.Name = "Button455"
        Me.Button455.Size = New System.Drawing.Size(89, 23)
        Me.Button455.TabIndex = 18
        Me.Button455.Text = StringResources.StringTable.GetString(58622)
        Me.Button455.UseVisualStyleBackColor = True
        '
        'Button454
        '
        Me.Button454.Location = New System.Drawing.Point(574, 302)
        Me.Button454.Name = "Button454"
        Me.Button454.Size = New System.Drawing.Size(89, 23)
        Me.Button454.TabIndex = 17
        Me.Button454.Text = "【取消去重】"
        Me.Button454.UseVisualStyleBackColor = True
        '
        'NumericUpDown302
        '
        Me.NumericUpDown302.Location = New System.Drawing.Point(520, 11)
        Me.NumericUpDown302.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown302.Name = "NumericUpDown302"
        Me.NumericUpDown302.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown302.TabIndex = 16
        '
        'Label543
        '
        Me.Label543.AutoSize = True
        Me.Label543.Location = New System.Drawing.Point(571, 15)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(17, 12)
        Me.Label543.TabIndex = 15
        Me.Label543.Text = "到"
        '
        'GroupBox139
        '
        Me.GroupBox139.Controls.Add(Me.dgv提取结果)
        Me.GroupBox139.Location = New System.Drawing.Point(291, 92)
        Me.GroupBox139.Name = "GroupBox139"
        Me.GroupBox139.Size = New System.Drawing.Size(277, 453)
        Me.GroupBox139.TabIndex = 14
        Me.GroupBox139.TabStop = False
        Me.GroupBox139.Text = StringResources.StringTable.GetString(58748)
        '
        'dgv提取结果
        '
        Me.dgv提取结果.AllowUserToAddRows = False
        Me.dgv提取结果.AllowUserToDeleteRows = False
        Me.dgv提取结果.AllowUserToResizeColumns = False
        Me.dgv提取结果.AllowUserToResizeRows = False
        Me.dgv提取结果.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv提取结果.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv提取结果.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv提取结果.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89})
        Me.dgv提取结果.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv提取结果.EnableHeadersVisualStyles = False
        Me.dgv提取结果.Location = New System.Drawing.Point(3, 17)
        Me.dgv提取结果.Name = "dgv提取结果"
        Me.dgv提取结果.RowHeadersVisible = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv提取结果.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgv提取结果.RowTemplate.Height = 18
        Me.dgv提取结果.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv提取结果.Size = New System.Drawing.Size(271, 433)
        Me.dgv提取结果.TabIndex = 56
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn88.HeaderText = "序号"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn88.Width = 35
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn89.HeaderText = "内容"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Button453
        '
        Me.Button453.Location = New System.Drawing.Point(574, 105)
        Me.Button453.Name = "Button453"
        Me.Button453.Size = New System.Drawing.Size(89, 23)
        Me.Button453.TabIndex = 13
        Me.Button453.Text = StringResources.StringTable.GetString(58924)
        Me.Button453.UseVisualStyleBackColor = True
        '
        'GroupBox138
        '
        Me.GroupBox138.Controls.Add(Me.dgv条件提取)
        Me.GroupBox138.Location = New System.Drawing.Point(8, 92)
        Me.GroupBox138.Name = "GroupBox138"
        Me.GroupBox138.Size = New System.Drawing.Size(277, 453)
        Me.GroupBox138.TabIndex = 12
        Me.GroupBox138.TabStop = False
        Me.GroupBox138.Text = StringResources.StringTable.GetString(58962)
        '
        'dgv条件提取
        '
        Me.dgv条件提取.AllowUserToAddRows = False
        Me.dgv条件提取.AllowUserToDeleteRows = False
        Me.dgv条件提取.AllowUserToResizeColumns = False
        Me.dgv条件提取.AllowUserToResizeRows = False
        Me.dgv条件提取.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv条件提取.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv条件提取.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv条件提取.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87})
        Me.dgv条件提取.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv条件提取.EnableHeadersVisualStyles = False
        Me.dgv条件提取.Location = New System.Drawing.Point(3, 17)
        Me.dgv条件提取.Name = "dgv条件提取"
        Me.dgv条件提取.RowHeadersVisible = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv条件提取.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgv条件提取.RowTemplate.Height = 18
        Me.dgv条件提取.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv条件提取.Size = New System.Drawing.Size(271, 433)
        Me.dgv条件提取.TabIndex = 55
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn86.HeaderText = "序号"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn86.Width = 35
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn87.HeaderText = "内容"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(63, 40)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(75, 23)
        Me.Button42.TabIndex = 10
        Me.Button42.Text = "【代码】"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'ComboBox75
        '
        Me.ComboBox75.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox75.FormattingEnabled = True
        Me.ComboBox75.Items.AddRange(New Object() {
            StringResources.StringTable.GetString(2636), StringResources.StringTable.GetString(2642), StringResources.StringTable.GetString(2648), StringResources.StringTable.GetString(2654), StringResources.StringTable.GetString(4414),
            StringResources.StringTable.GetString(4420), StringResources.StringTable.GetString(4426), StringResources.StringTable.GetString(2660), StringResources.StringTable.GetString(2668), StringResources.StringTable.GetString(2676),
            StringResources.StringTable.GetString(17364), StringResources.StringTable.GetString(17372), StringResources.StringTable.GetString(17380), StringResources.StringTable.GetString(2684), StringResources.StringTable.GetString(2692),
            StringResources.StringTable.GetString(4466), StringResources.StringTable.GetString(4474), StringResources.StringTable.GetString(4482), StringResources.StringTable.GetString(2700), StringResources.StringTable.GetString(4538),
            StringResources.StringTable.GetString(4546), StringResources.StringTable.GetString(4554), StringResources.StringTable.GetString(4618), StringResources.StringTable.GetString(4626), StringResources.StringTable.GetString(4634),
            StringResources.StringTable.GetString(4706), StringResources.StringTable.GetString(4714), StringResources.StringTable.GetString(4794), StringResources.StringTable.GetString(2708), StringResources.StringTable.GetString(2718),
            StringResources.StringTable.GetString(17388), StringResources.StringTable.GetString(17398), StringResources.StringTable.GetString(17408), StringResources.StringTable.GetString(2728), StringResources.StringTable.GetString(17418),
            StringResources.StringTable.GetString(17428), StringResources.StringTable.GetString(17438), StringResources.StringTable.GetString(17448), StringResources.StringTable.GetString(17458), StringResources.StringTable.GetString(17468),
            StringResources.StringTable.GetString(17478), StringResources.StringTable.GetString(17488), StringResources.StringTable.GetString(17498), StringResources.StringTable.GetString(2738), StringResources.StringTable.GetString(17508),
            StringResources.StringTable.GetString(17518), StringResources.StringTable.GetString(17528), StringResources.StringTable.GetString(17538), StringResources.StringTable.GetString(17548), StringResources.StringTable.GetString(17558),
            StringResources.StringTable.GetString(17568), StringResources.StringTable.GetString(17578), StringResources.StringTable.GetString(17588), StringResources.StringTable.GetString(17598), StringResources.StringTable.GetString(17608),
            StringResources.StringTable.GetString(17618), StringResources.StringTable.GetString(17628), StringResources.StringTable.GetString(17638), StringResources.StringTable.GetString(17648), StringResources.StringTable.GetString(17658),
            StringResources.StringTable.GetString(17668), StringResources.StringTable.GetString(17678), StringResources.StringTable.GetString(17688), StringResources.StringTable.GetString(17698), StringResources.StringTable.GetString(17710),
            StringResources.StringTable.GetString(17722), StringResources.StringTable.GetString(17734), StringResources.StringTable.GetString(17746), StringResources.StringTable.GetString(17758), StringResources.StringTable.GetString(17770),
            StringResources.StringTable.GetString(17782), StringResources.StringTable.GetString(17794), StringResources.StringTable.GetString(17806), StringResources.StringTable.GetString(17818), StringResources.StringTable.GetString(17830),
            StringResources.StringTable.GetString(17842), StringResources.StringTable.GetString(17854), StringResources.StringTable.GetString(17866), StringResources.StringTable.GetString(17878), StringResources.StringTable.GetString(17890),
            StringResources.StringTable.GetString(17902), StringResources.StringTable.GetString(17914), StringResources.StringTable.GetString(17926), StringResources.StringTable.GetString(17938), StringResources.StringTable.GetString(17950),
            StringResources.StringTable.GetString(17962), StringResources.StringTable.GetString(17974), StringResources.StringTable.GetString(17986), StringResources.StringTable.GetString(17998), StringResources.StringTable.GetString(18010),
            StringResources.StringTable.GetString(18022), StringResources.StringTable.GetString(18034), StringResources.StringTable.GetString(18046), StringResources.StringTable.GetString(18058), StringResources.StringTable.GetString(18070),
            StringResources.StringTable.GetString(18082), StringResources.StringTable.GetString(18094), StringResources.StringTable.GetString(18106), StringResources.StringTable.GetString(18118), StringResources.StringTable.GetString(18132),
            StringResources.StringTable.GetString(18146), StringResources.StringTable.GetString(18160), StringResources.StringTable.GetString(18174), StringResources.StringTable.GetString(18188), StringResources.StringTable.GetString(18202),
            StringResources.StringTable.GetString(18216), StringResources.StringTable.GetString(18230), StringResources.StringTable.GetString(18244), StringResources.StringTable.GetString(18258), StringResources.StringTable.GetString(18272),
            StringResources.StringTable.GetString(18286), StringResources.StringTable.GetString(18300), StringResources.StringTable.GetString(18314), StringResources.StringTable.GetString(18328), StringResources.StringTable.GetString(18342),
            StringResources.StringTable.GetString(18356), StringResources.StringTable.GetString(18370), StringResources.StringTable.GetString(18384), StringResources.StringTable.GetString(18398), StringResources.StringTable.GetString(18412),
            StringResources.StringTable.GetString(18428), StringResources.StringTable.GetString(18444), StringResources.StringTable.GetString(18460), StringResources.StringTable.GetString(18476), StringResources.StringTable.GetString(18492),
            StringResources.StringTable.GetString(18508)})
        Me.ComboBox75.Location = New System.Drawing.Point(248, 11)
        Me.ComboBox75.Name = "ComboBox75"
        Me.ComboBox75.Size = New System.Drawing.Size(80, 20)
        Me.ComboBox75.TabIndex = 9
        Me.ComboBox75.Tag = StringResources.StringTable.GetString(59158)
        '
        'Label542
        '
        Me.Label542.AutoSize = True
        Me.Label542.Location = New System.Drawing.Point(195, 15)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(53, 12)
        Me.Label542.TabIndex = 8
        Me.Label542.Text = "分行拼接"
        '
        'RadioButton146
        '
        Me.RadioButton146.AutoSize = True
        Me.RadioButton146.Location = New System.Drawing.Point(473, 13)
        Me.RadioButton146.Name = "RadioButton146"
        Me.RadioButton146.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton146.TabIndex = 6
        Me.RadioButton146.Text = "数字"
        Me.RadioButton146.UseVisualStyleBackColor = True
        '
        'RadioButton145
        '
        Me.RadioButton145.AutoSize = True
        Me.RadioButton145.Checked = True
        Me.RadioButton145.Location = New System.Drawing.Point(343, 13)
        Me.RadioButton145.Name = "RadioButton145"
        Me.RadioButton145.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton145.TabIndex = 4
        Me.RadioButton145.TabStop = True
        Me.RadioButton145.Text = "位数"
        Me.RadioButton145.UseVisualStyleBackColor = True
        '
        'NumericUpDown301
        '
        Me.NumericUpDown301.Location = New System.Drawing.Point(390, 11)
        Me.NumericUpDown301.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NumericUpDown301.Name = "NumericUpDown301"
        Me.NumericUpDown301.Size = New System.Drawing.Size(51, 21)
        Me.NumericUpDown301.TabIndex = 3
        '
        'Label541
        '
        Me.Label541.AutoSize = True
        Me.Label541.Location = New System.Drawing.Point(441, 15)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(17, 12)
        Me.Label541.TabIndex = 2
        Me.Label541.Text = "到"
        '
        'ComboBox74
        '
        Me.ComboBox74.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox74.FormattingEnabled = True
        Me.ComboBox74.Items.AddRange(New Object() {StringResources.StringTable.GetString(59336)})
        Me.ComboBox74.Location = New System.Drawing.Point(60, 11)
        Me.ComboBox74.Name = "ComboBox74"
        Me.ComboBox74.Size = New System.Drawing.Size(124, 20)
        Me.ComboBox74.TabIndex = 1
        '
        'Label540
        '
        Me.Label540.AutoSize = True
        Me.Label540.Location = New System.Drawing.Point(7, 15)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(53, 12)
        Me.Label540.TabIndex = 0
        Me.Label540.Text = "条件替换"
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Button593)
        Me.TabPage11.Controls.Add(Me.CheckBox24)
        Me.TabPage11.Controls.Add(Me.Button99)
        Me.TabPage11.Controls.Add(Me.Label549)
        Me.TabPage11.Controls.Add(Me.NumericUpDown304)
        Me.TabPage11.Controls.Add(Me.Label548)
        Me.TabPage11.Controls.Add(Me.NumericUpDown303)
        Me.TabPage11.Controls.Add(Me.Label547)
        Me.TabPage11.Controls.Add(Me.CheckBox187)
        Me.TabPage11.Controls.Add(Me.Button462)
        Me.TabPage11.Controls.Add(Me.CheckBox172)
        Me.TabPage11.Controls.Add(Me.Button461)
        Me.TabPage11.Controls.Add(Me.Label546)
        Me.TabPage11.Controls.Add(Me.Button450)
        Me.TabPage11.Controls.Add(Me.CheckBox144)
        Me.TabPage11.Controls.Add(Me.TextBox94)
        Me.TabPage11.Controls.Add(Me.Label212)
        Me.TabPage11.Controls.Add(Me.Button58)
        Me.TabPage11.Controls.Add(Me.TextBox46)
        Me.TabPage11.Controls.Add(Me.GroupBox3)
        Me.TabPage11.Controls.Add(Me.CheckBox58)
        Me.TabPage11.Controls.Add(Me.Button114)
        Me.TabPage11.Controls.Add(Me.Button115)
        Me.TabPage11.Controls.Add(Me.Button112)
        Me.TabPage11.Controls.Add(Me.Button113)
        Me.TabPage11.Controls.Add(Me.Button111)
        Me.TabPage11.Controls.Add(Me.Button110)
        Me.TabPage11.Controls.Add(Me.GroupBox4)
        Me.TabPage11.Controls.Add(Me.GroupBox6)
        Me.TabPage11.Location = New System.Drawing.Point(4, 49)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(844, 577)
        Me.TabPage11.TabIndex = 4
        Me.TabPage11.Text = "发布说说"
        '
        'Button593
        '
        Me.Button593.Location = New System.Drawing.Point(175, 538)
        Me.Button593.Name = "Button593"
        Me.Button593.Size = New System.Drawing.Size(89, 23)
        Me.Button593.TabIndex = 94
        Me.Button593.Text = "【词句去重】"
        Me.Button593.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
    End Sub
#End Region
End Class
