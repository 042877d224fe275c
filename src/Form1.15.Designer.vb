Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ComboBox40.Location = New System.Drawing.Point(149, 31)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(90, 20)
        Me.ComboBox40.TabIndex = 42
        Me.ComboBox40.Tag = "1,1,1"
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label174.Location = New System.Drawing.Point(132, 35)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(17, 12)
        Me.Label174.TabIndex = 41
        Me.Label174.Text = "至"
        Me.TextBox93.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox93.Location = New System.Drawing.Point(60, 31)
        Me.TextBox93.Multiline = True
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(72, 21)
        Me.TextBox93.TabIndex = 28
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(7, 35)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(53, 12)
        Me.Label176.TabIndex = 27
        Me.Label176.Text = "和值范围"
        Me.Button140.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button140.Location = New System.Drawing.Point(297, 192)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(65, 36)
        Me.Button140.TabIndex = 12
        Me.Button140.Text = "重置"
        Me.Button140.UseVisualStyleBackColor = True
        Me.dgv多组两码合差进位.AllowUserToAddRows = False
        Me.dgv多组两码合差进位.AllowUserToDeleteRows = False
        Me.dgv多组两码合差进位.AllowUserToResizeColumns = False
        Me.dgv多组两码合差进位.AllowUserToResizeRows = False
        Me.dgv多组两码合差进位.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle49.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle49.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle49.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码合差进位.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle49
        Me.dgv多组两码合差进位.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码合差进位.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewCheckBoxColumn15})
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle50.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle50.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组两码合差进位.DefaultCellStyle = DataGridViewCellStyle50
        Me.dgv多组两码合差进位.EnableHeadersVisualStyles = False
        Me.dgv多组两码合差进位.Location = New System.Drawing.Point(6, 63)
        Me.dgv多组两码合差进位.Name = "dgv多组两码合差进位"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle51.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle51.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle51.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle51.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle51.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码合差进位.RowHeadersDefaultCellStyle = DataGridViewCellStyle51
        Me.dgv多组两码合差进位.RowHeadersVisible = False
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle52.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle52.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组两码合差进位.RowsDefaultCellStyle = DataGridViewCellStyle52
        Me.dgv多组两码合差进位.RowTemplate.Height = 18
        Me.dgv多组两码合差进位.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码合差进位.Size = New System.Drawing.Size(287, 296)
        Me.dgv多组两码合差进位.TabIndex = 11
        Me.DataGridViewTextBoxColumn47.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn47.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn47.HeaderText = "和值范围"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn48.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn48.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn48.HeaderText = "注数"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewCheckBoxColumn15.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn15.HeaderText = "注数"
        Me.DataGridViewCheckBoxColumn15.Name = "DataGridViewCheckBoxColumn15"
        Me.DataGridViewCheckBoxColumn15.Width = 50
        Me.Button141.Location = New System.Drawing.Point(297, 149)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(65, 36)
        Me.Button141.TabIndex = 3
        Me.Button141.Text = "生成"
        Me.Button141.UseVisualStyleBackColor = True
        Me.Button142.Location = New System.Drawing.Point(297, 106)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(65, 36)
        Me.Button142.TabIndex = 2
        Me.Button142.Text = "删除"
        Me.Button142.UseVisualStyleBackColor = True
        Me.Button143.Location = New System.Drawing.Point(297, 63)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(65, 36)
        Me.Button143.TabIndex = 1
        Me.Button143.Text = "添加"
        Me.Button143.UseVisualStyleBackColor = True
        Me.GroupBox31.Controls.Add(Me.CheckBox72)
        Me.GroupBox31.Controls.Add(Me.ComboBox13)
        Me.GroupBox31.Controls.Add(Me.ComboBox14)
        Me.GroupBox31.Controls.Add(Me.Button52)
        Me.GroupBox31.Controls.Add(Me.RadioButton99)
        Me.GroupBox31.Controls.Add(Me.RadioButton100)
        Me.GroupBox31.Controls.Add(Me.Label68)
        Me.GroupBox31.Controls.Add(Me.Label69)
        Me.GroupBox31.Location = New System.Drawing.Point(16, 6)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(747, 50)
        Me.GroupBox31.TabIndex = 51
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "期号范围"
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Location = New System.Drawing.Point(238, 21)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox72.TabIndex = 31
        Me.CheckBox72.Text = "全选期号"
        Me.CheckBox72.UseVisualStyleBackColor = True
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox13.Location = New System.Drawing.Point(149, 19)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox13.TabIndex = 30
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox14.Location = New System.Drawing.Point(90, 19)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox14.TabIndex = 29
        Me.Button52.Location = New System.Drawing.Point(577, 13)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(86, 33)
        Me.Button52.TabIndex = 27
        Me.Button52.Text = "刷新遗漏"
        Me.Button52.UseVisualStyleBackColor = True
        Me.RadioButton99.AutoSize = True
        Me.RadioButton99.Location = New System.Drawing.Point(419, 21)
        Me.RadioButton99.Name = "RadioButton99"
        Me.RadioButton99.Size = New System.Drawing.Size(143, 16)
        Me.RadioButton99.TabIndex = 26
        Me.RadioButton99.Text = "只能选择奇偶路个数"
        Me.RadioButton99.UseVisualStyleBackColor = True
        Me.RadioButton100.AutoSize = True
        Me.RadioButton100.Checked = True
        Me.RadioButton100.Location = New System.Drawing.Point(312, 21)
        Me.RadioButton100.Name = "RadioButton100"
        Me.RadioButton100.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton100.TabIndex = 25
        Me.RadioButton100.TabStop = True
        Me.RadioButton100.Text = "可以连续期数"
        Me.RadioButton100.UseVisualStyleBackColor = True
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label68.Location = New System.Drawing.Point(138, 23)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(11, 12)
        Me.Label68.TabIndex = 24
        Me.Label68.Text = "~"
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label69.Location = New System.Drawing.Point(13, 23)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(77, 12)
        Me.Label69.TabIndex = 21
        Me.Label69.Text = "期号选择区间"
        Me.TabPage6.Controls.Add(Me.TabControl5)
        Me.TabPage6.Controls.Add(Me.GroupBox36)
        Me.TabPage6.Location = New System.Drawing.Point(4, 49)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(844, 577)
        Me.TabPage6.TabIndex = 12
        Me.TabPage6.Text = "多组出"
        Me.TabPage6.UseVisualStyleBackColor = True
        Me.TabControl5.Controls.Add(Me.TabPage19)
        Me.TabControl5.Controls.Add(Me.TabPage20)
        Me.TabControl5.Location = New System.Drawing.Point(16, 67)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(812, 505)
        Me.TabControl5.TabIndex = 55
        Me.TabPage19.Controls.Add(Me.GroupBox32)
        Me.TabPage19.Controls.Add(Me.GroupBox33)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(804, 479)
        Me.TabPage19.TabIndex = 0
        Me.TabPage19.Text = "多组定位复式匹配码"
        Me.TabPage19.UseVisualStyleBackColor = True
        Me.GroupBox32.Controls.Add(Me.TextBox4)
        Me.GroupBox32.Controls.Add(Me.Label428)
        Me.GroupBox32.Controls.Add(Me.TextBox5)
        Me.GroupBox32.Controls.Add(Me.Label429)
        Me.GroupBox32.Controls.Add(Me.Button431)
        Me.GroupBox32.Controls.Add(Me.Button191)
        Me.GroupBox32.Controls.Add(Me.Button169)
        Me.GroupBox32.Controls.Add(Me.CheckBox35)
        Me.GroupBox32.Controls.Add(Me.CheckBox56)
        Me.GroupBox32.Controls.Add(Me.ComboBox17)
        Me.GroupBox32.Controls.Add(Me.TextBox78)
        Me.GroupBox32.Controls.Add(Me.Label79)
        Me.GroupBox32.Controls.Add(Me.TextBox52)
        Me.GroupBox32.Controls.Add(Me.Label78)
        Me.GroupBox32.Controls.Add(Me.Label73)
        Me.GroupBox32.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox32.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox32.Controls.Add(Me.Label75)
        Me.GroupBox32.Controls.Add(Me.TextBox49)
        Me.GroupBox32.Controls.Add(Me.Label76)
        Me.GroupBox32.Controls.Add(Me.Label77)
        Me.GroupBox32.Controls.Add(Me.Button102)
        Me.GroupBox32.Controls.Add(Me.dgv多组定位复式匹配1)
        Me.GroupBox32.Controls.Add(Me.Button103)
        Me.GroupBox32.Controls.Add(Me.Button104)
        Me.GroupBox32.Controls.Add(Me.Button105)
        Me.GroupBox32.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox32.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(795, 227)
        Me.GroupBox32.TabIndex = 49
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "001组定位复式匹配码"
        Me.TextBox4.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(166, 27)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(68, 21)
        Me.TextBox4.TabIndex = 97
        Me.Label428.AutoSize = True
        Me.Label428.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label428.Location = New System.Drawing.Point(149, 31)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(17, 12)
        Me.Label428.TabIndex = 99
        Me.Label428.Text = "至"
        Me.TextBox5.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(81, 27)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(68, 21)
        Me.TextBox5.TabIndex = 96
        Me.Label429.AutoSize = True
        Me.Label429.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label429.Location = New System.Drawing.Point(64, 31)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(17, 12)
        Me.Label429.TabIndex = 98
        Me.Label429.Text = "至"
        Me.Button431.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button431.Location = New System.Drawing.Point(720, 143)
        Me.Button431.Name = "Button431"
        Me.Button431.Size = New System.Drawing.Size(64, 20)
        Me.Button431.TabIndex = 95
        Me.Button431.Text = "确定"
        Me.Button431.UseVisualStyleBackColor = True
        Me.Button191.Location = New System.Drawing.Point(673, 189)
        Me.Button191.Name = "Button191"
        Me.Button191.Size = New System.Drawing.Size(41, 25)
        Me.Button191.TabIndex = 94
        Me.Button191.Text = "载入"
        Me.Button191.UseVisualStyleBackColor = True
        Me.Button169.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button169.Location = New System.Drawing.Point(720, 189)
        Me.Button169.Name = "Button169"
        Me.Button169.Size = New System.Drawing.Size(65, 25)
        Me.Button169.TabIndex = 93
        Me.Button169.Text = "载完关闭"
        Me.Button169.UseVisualStyleBackColor = True
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(6, 201)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox35.TabIndex = 51
        Me.CheckBox35.Text = "三连"
        Me.CheckBox35.UseVisualStyleBackColor = True
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Location = New System.Drawing.Point(54, 201)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox56.TabIndex = 50
        Me.CheckBox56.Text = "注数"
        Me.CheckBox56.UseVisualStyleBackColor = True
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13"})
        Me.ComboBox17.Location = New System.Drawing.Point(537, 27)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(60, 20)
        Me.ComboBox17.TabIndex = 40
        Me.ComboBox17.Tag = "位数"
        Me.TextBox78.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox78.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox78.Location = New System.Drawing.Point(421, 27)
        Me.TextBox78.Multiline = True
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(68, 21)
        Me.TextBox78.TabIndex = 6
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label79.Location = New System.Drawing.Point(404, 31)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(17, 12)
        Me.Label79.TabIndex = 38
        Me.Label79.Text = "至"
        Me.TextBox52.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox52.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(336, 27)
        Me.TextBox52.Multiline = True
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(68, 21)
        Me.TextBox52.TabIndex = 5
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label78.Location = New System.Drawing.Point(319, 31)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(17, 12)
        Me.Label78.TabIndex = 36
        Me.Label78.Text = "至"
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label73.Location = New System.Drawing.Point(174, 203)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(11, 12)
        Me.Label73.TabIndex = 35
        Me.Label73.Text = "~"
        Me.NumericUpDown1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown1.Location = New System.Drawing.Point(185, 199)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown1.TabIndex = 34
        Me.NumericUpDown2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NumericUpDown2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumericUpDown2.Location = New System.Drawing.Point(131, 199)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(43, 21)
        Me.NumericUpDown2.TabIndex = 33
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label75.Location = New System.Drawing.Point(520, 31)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(17, 12)
        Me.Label75.TabIndex = 29
        Me.Label75.Text = "至"
        Me.TextBox49.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox49.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(251, 27)
        Me.TextBox49.Multiline = True
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(68, 21)
        Me.TextBox49.TabIndex = 4
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label76.Location = New System.Drawing.Point(234, 31)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(17, 12)
        Me.Label76.TabIndex = 27
        Me.Label76.Text = "至"
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label77.Location = New System.Drawing.Point(102, 203)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(29, 12)
        Me.Label77.TabIndex = 26
        Me.Label77.Text = "注数"
        Me.Button102.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button102.Location = New System.Drawing.Point(720, 123)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(50, 20)
        Me.Button102.TabIndex = 12
        Me.Button102.Text = "重置"
        Me.Button102.UseVisualStyleBackColor = True
        Me.dgv多组定位复式匹配1.AllowUserToAddRows = False
        Me.dgv多组定位复式匹配1.AllowUserToDeleteRows = False
        Me.dgv多组定位复式匹配1.AllowUserToResizeColumns = False
        Me.dgv多组定位复式匹配1.AllowUserToResizeRows = False
        Me.dgv多组定位复式匹配1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv多组定位复式匹配1.BackgroundColor = System.Drawing.Color.White

    End Sub

End Class
