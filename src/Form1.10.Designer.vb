Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Panel14.Controls.Add(Panel17)
        Panel14.Location = New System.Drawing.Point(4, 379)
        Panel14.Name = "Panel14"
        Panel14.Size = New System.Drawing.Size(360, 88)
        Panel14.TabIndex = 97
        Panel14.Tag = "两码跨度匹配"
        Panel16.Controls.Add(Me.NumericUpDown135)
        Panel16.Controls.Add(Me.Label180)
        Panel16.Controls.Add(Me.Label181)
        Panel16.Controls.Add(Me.NumericUpDown136)
        Panel16.Controls.Add(Me.NumericUpDown137)
        Panel16.Controls.Add(Me.NumericUpDown138)
        Panel16.Controls.Add(Me.Label182)
        Panel16.Controls.Add(Me.Label183)
        Panel16.Controls.Add(Me.Label184)
        Panel16.Controls.Add(Me.NumericUpDown139)
        Panel16.Controls.Add(Me.NumericUpDown140)
        Panel16.Controls.Add(Me.Label185)
        Panel16.Controls.Add(Me.Label186)
        Panel16.Controls.Add(Me.Label187)
        Panel16.Controls.Add(Me.NumericUpDown141)
        Panel16.Controls.Add(Me.NumericUpDown142)
        Panel16.Controls.Add(Me.NumericUpDown143)
        Panel16.Controls.Add(Me.Label188)
        Panel16.Controls.Add(Me.NumericUpDown144)
        Panel16.Controls.Add(Me.NumericUpDown145)
        Panel16.Controls.Add(Me.NumericUpDown146)
        Panel16.Controls.Add(Me.Label189)
        Panel16.Controls.Add(Me.Label195)
        Panel16.Controls.Add(Me.Label197)
        Panel16.Location = New System.Drawing.Point(1, 3)
        Panel16.Name = "Panel16"
        Panel16.Size = New System.Drawing.Size(355, 78)
        Panel16.TabIndex = 35
        Panel16.Tag = "两码组选"
        Me.NumericUpDown135.Location = New System.Drawing.Point(298, 51)
        Me.NumericUpDown135.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown135.Name = "NumericUpDown135"
        Me.NumericUpDown135.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown135.TabIndex = 64
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label180.Location = New System.Drawing.Point(2, 7)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(59, 12)
        Me.Label180.TabIndex = 17
        Me.Label180.Text = "百位：["
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label181.Location = New System.Drawing.Point(115, 7)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(11, 12)
        Me.Label181.TabIndex = 32
        Me.Label181.Text = ","
        Me.NumericUpDown136.Location = New System.Drawing.Point(233, 51)
        Me.NumericUpDown136.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown136.Name = "NumericUpDown136"
        Me.NumericUpDown136.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown136.TabIndex = 63
        Me.NumericUpDown137.Location = New System.Drawing.Point(61, 3)
        Me.NumericUpDown137.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown137.Name = "NumericUpDown137"
        Me.NumericUpDown137.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown137.TabIndex = 37
        Me.NumericUpDown138.Location = New System.Drawing.Point(126, 3)
        Me.NumericUpDown138.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown138.Name = "NumericUpDown138"
        Me.NumericUpDown138.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown138.TabIndex = 38
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label182.Location = New System.Drawing.Point(180, 7)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(53, 12)
        Me.Label182.TabIndex = 39
        Me.Label182.Text = "],十位："
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label183.Location = New System.Drawing.Point(287, 55)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(11, 12)
        Me.Label183.TabIndex = 62
        Me.Label183.Text = ","
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label184.Location = New System.Drawing.Point(287, 7)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(11, 12)
        Me.Label184.TabIndex = 40
        Me.Label184.Text = ","
        Me.NumericUpDown139.Location = New System.Drawing.Point(233, 3)
        Me.NumericUpDown139.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown139.Name = "NumericUpDown139"
        Me.NumericUpDown139.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown139.TabIndex = 41
        Me.NumericUpDown140.Location = New System.Drawing.Point(298, 3)
        Me.NumericUpDown140.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown140.Name = "NumericUpDown140"
        Me.NumericUpDown140.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown140.TabIndex = 42
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label185.Location = New System.Drawing.Point(8, 31)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(53, 12)
        Me.Label185.TabIndex = 49
        Me.Label185.Text = "千位：["
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label186.Location = New System.Drawing.Point(186, 55)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(47, 12)
        Me.Label186.TabIndex = 61
        Me.Label186.Text = "],万位"
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label187.Location = New System.Drawing.Point(115, 31)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(11, 12)
        Me.Label187.TabIndex = 50
        Me.Label187.Text = ","
        Me.NumericUpDown141.Location = New System.Drawing.Point(61, 27)
        Me.NumericUpDown141.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown141.Name = "NumericUpDown141"
        Me.NumericUpDown141.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown141.TabIndex = 51
        Me.NumericUpDown142.Location = New System.Drawing.Point(126, 27)
        Me.NumericUpDown142.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown142.Name = "NumericUpDown142"
        Me.NumericUpDown142.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown142.TabIndex = 52
        Me.NumericUpDown143.Location = New System.Drawing.Point(126, 51)
        Me.NumericUpDown143.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown143.Name = "NumericUpDown143"
        Me.NumericUpDown143.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown143.TabIndex = 60
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label188.Location = New System.Drawing.Point(180, 31)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(53, 12)
        Me.Label188.TabIndex = 53
        Me.Label188.Text = "],百位："
        Me.NumericUpDown144.Location = New System.Drawing.Point(298, 27)
        Me.NumericUpDown144.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown144.Name = "NumericUpDown144"
        Me.NumericUpDown144.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown144.TabIndex = 56
        Me.NumericUpDown145.Location = New System.Drawing.Point(61, 51)
        Me.NumericUpDown145.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown145.Name = "NumericUpDown145"
        Me.NumericUpDown145.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown145.TabIndex = 59
        Me.NumericUpDown146.Location = New System.Drawing.Point(233, 27)
        Me.NumericUpDown146.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown146.Name = "NumericUpDown146"
        Me.NumericUpDown146.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown146.TabIndex = 55
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label189.Location = New System.Drawing.Point(287, 31)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(11, 12)
        Me.Label189.TabIndex = 54
        Me.Label189.Text = ","
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label195.Location = New System.Drawing.Point(8, 55)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(53, 12)
        Me.Label195.TabIndex = 57
        Me.Label195.Text = "个位：["
        Me.Label197.AutoSize = True
        Me.Label197.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label197.Location = New System.Drawing.Point(115, 55)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(11, 12)
        Me.Label197.TabIndex = 58
        Me.Label197.Text = ","
        Panel17.Controls.Add(Me.Label207)
        Panel17.Controls.Add(Me.Label213)
        Panel17.Controls.Add(Me.NumericUpDown147)
        Panel17.Controls.Add(Me.NumericUpDown148)
        Panel17.Controls.Add(Me.Label215)
        Panel17.Controls.Add(Me.Label216)
        Panel17.Controls.Add(Me.NumericUpDown149)
        Panel17.Controls.Add(Me.NumericUpDown150)
        Panel17.Controls.Add(Me.NumericUpDown151)
        Panel17.Controls.Add(Me.Label217)
        Panel17.Controls.Add(Me.NumericUpDown152)
        Panel17.Controls.Add(Me.Label219)
        Panel17.Controls.Add(Me.Label222)
        Panel17.Controls.Add(Me.NumericUpDown153)
        Panel17.Controls.Add(Me.Label223)
        Panel17.Controls.Add(Me.NumericUpDown154)
        Panel17.Location = New System.Drawing.Point(2, 3)
        Panel17.Name = "Panel17"
        Panel17.Size = New System.Drawing.Size(355, 55)
        Panel17.TabIndex = 34
        Panel17.Tag = "三码定胆2码跨度定杀"
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label207.Location = New System.Drawing.Point(7, 8)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(53, 12)
        Me.Label207.TabIndex = 17
        Me.Label207.Text = "百位：["
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label213.Location = New System.Drawing.Point(114, 8)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(11, 12)
        Me.Label213.TabIndex = 32
        Me.Label213.Text = ","
        Me.NumericUpDown147.Location = New System.Drawing.Point(60, 4)
        Me.NumericUpDown147.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown147.Name = "NumericUpDown147"
        Me.NumericUpDown147.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown147.TabIndex = 37
        Me.NumericUpDown148.Location = New System.Drawing.Point(125, 4)
        Me.NumericUpDown148.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown148.Name = "NumericUpDown148"
        Me.NumericUpDown148.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown148.TabIndex = 38
        Me.Label215.AutoSize = True
        Me.Label215.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label215.Location = New System.Drawing.Point(181, 8)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(53, 12)
        Me.Label215.TabIndex = 39
        Me.Label215.Text = "],十位："
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label216.Location = New System.Drawing.Point(288, 8)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(11, 12)
        Me.Label216.TabIndex = 40
        Me.Label216.Text = ","
        Me.NumericUpDown149.Location = New System.Drawing.Point(234, 4)
        Me.NumericUpDown149.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown149.Name = "NumericUpDown149"
        Me.NumericUpDown149.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown149.TabIndex = 41
        Me.NumericUpDown150.Location = New System.Drawing.Point(299, 4)
        Me.NumericUpDown150.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown150.Name = "NumericUpDown150"
        Me.NumericUpDown150.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown150.TabIndex = 42
        Me.NumericUpDown151.Location = New System.Drawing.Point(299, 28)
        Me.NumericUpDown151.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown151.Name = "NumericUpDown151"
        Me.NumericUpDown151.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown151.TabIndex = 56
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label217.Location = New System.Drawing.Point(13, 32)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(47, 12)
        Me.Label217.TabIndex = 49
        Me.Label217.Text = "]千位："
        Me.NumericUpDown152.Location = New System.Drawing.Point(234, 28)
        Me.NumericUpDown152.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown152.Name = "NumericUpDown152"
        Me.NumericUpDown152.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown152.TabIndex = 55
        Me.Label219.AutoSize = True
        Me.Label219.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label219.Location = New System.Drawing.Point(114, 32)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(11, 12)
        Me.Label219.TabIndex = 50
        Me.Label219.Text = ","
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label222.Location = New System.Drawing.Point(288, 32)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(11, 12)
        Me.Label222.TabIndex = 54
        Me.Label222.Text = ","
        Me.NumericUpDown153.Location = New System.Drawing.Point(60, 28)
        Me.NumericUpDown153.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown153.Name = "NumericUpDown153"
        Me.NumericUpDown153.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown153.TabIndex = 51
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label223.Location = New System.Drawing.Point(187, 32)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(47, 12)
        Me.Label223.TabIndex = 53
        Me.Label223.Text = "],个位"
        Me.NumericUpDown154.Location = New System.Drawing.Point(125, 28)
        Me.NumericUpDown154.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown154.Name = "NumericUpDown154"
        Me.NumericUpDown154.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown154.TabIndex = 52
        Me.Button426.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button426.Location = New System.Drawing.Point(297, 231)
        Me.Button426.Name = "Button426"
        Me.Button426.Size = New System.Drawing.Size(65, 36)
        Me.Button426.TabIndex = 95
        Me.Button426.Text = "单图层选"
        Me.Button426.UseVisualStyleBackColor = True
        Me.Button186.Location = New System.Drawing.Point(297, 315)
        Me.Button186.Name = "Button186"
        Me.Button186.Size = New System.Drawing.Size(65, 36)
        Me.Button186.TabIndex = 94
        Me.Button186.Text = "单图层确认|保留"
        Me.Button186.UseVisualStyleBackColor = True
        Me.Button73.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button73.Location = New System.Drawing.Point(297, 273)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(65, 36)
        Me.Button73.TabIndex = 93
        Me.Button73.Text = "单图层删选"
        Me.Button73.UseVisualStyleBackColor = True
        Me.CheckBox138.AutoSize = True
        Me.CheckBox138.Location = New System.Drawing.Point(109, 357)
        Me.CheckBox138.Name = "CheckBox138"
        Me.CheckBox138.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox138.TabIndex = 48
        Me.CheckBox138.Text = "主位"
        Me.CheckBox138.UseVisualStyleBackColor = True
        Me.CheckBox139.AutoSize = True
        Me.CheckBox139.Location = New System.Drawing.Point(157, 357)
        Me.CheckBox139.Name = "CheckBox139"
        Me.CheckBox139.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox139.TabIndex = 47
        Me.CheckBox139.Text = "张数"
        Me.CheckBox139.UseVisualStyleBackColor = True
        ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox20.FormattingEnabled = True
        ComboBox20.Items.AddRange(New Object() {"十位", "个位", "千位", "万位", "百位", "十位+个位", "千位+个位", "千位+十位", "万位+个位", "万位+十位", "万位+千位", "百位+个位", "百位+十位", "百位+千位"})
        ComboBox20.Location = New System.Drawing.Point(143, 31)
        ComboBox20.Name = "ComboBox20"
        ComboBox20.Size = New System.Drawing.Size(90, 20)
        ComboBox20.TabIndex = 42
        ComboBox20.Tag = "|1|十位-6|2|个位-6|1|千位-0|2|万位-6|1|百位-0|2|十位-4|2|个位-4|2|千位-4|2|千位-2|2|万位-4|2|万位-2|2|万位-0"
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label101.Location = New System.Drawing.Point(126, 35)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(17, 12)
        Me.Label101.TabIndex = 41
        Me.Label101.Text = "个"
        Me.TextBox96.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox96.Location = New System.Drawing.Point(54, 31)
        Me.TextBox96.Multiline = True
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(72, 21)
        Me.TextBox96.TabIndex = 28
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(13, 35)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(41, 12)
        Me.Label129.TabIndex = 27
        Me.Label129.Text = "目标："
        Me.Button62.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button62.Location = New System.Drawing.Point(297, 189)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(65, 36)
        Me.Button62.TabIndex = 12
        Me.Button62.Text = "写入数据"
        Me.Button62.UseVisualStyleBackColor = True
        Me.dgv多组两码积匹配1.AllowUserToAddRows = False
        Me.dgv多组两码积匹配1.AllowUserToDeleteRows = False
        Me.dgv多组两码积匹配1.AllowUserToResizeColumns = False
        Me.dgv多组两码积匹配1.AllowUserToResizeRows = False
        Me.dgv多组两码积匹配1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle40.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码积匹配1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle40
        Me.dgv多组两码积匹配1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码积匹配1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewCheckBoxColumn21})
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle41.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组两码积匹配1.DefaultCellStyle = DataGridViewCellStyle41
        Me.dgv多组两码积匹配1.EnableHeadersVisualStyles = False
        Me.dgv多组两码积匹配1.Location = New System.Drawing.Point(6, 63)
        Me.dgv多组两码积匹配1.Name = "dgv多组两码积匹配1"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle42.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码积匹配1.RowHeadersDefaultCellStyle = DataGridViewCellStyle42
        Me.dgv多组两码积匹配1.RowHeadersVisible = False
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组两码积匹配1.RowsDefaultCellStyle = DataGridViewCellStyle43
        Me.dgv多组两码积匹配1.RowTemplate.Height = 18
        Me.dgv多组两码积匹配1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码积匹配1.Size = New System.Drawing.Size(287, 288)
        Me.dgv多组两码积匹配1.TabIndex = 11
        Me.DataGridViewTextBoxColumn28.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn28.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn28.HeaderText = "目标："
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn29.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn29.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn29.HeaderText = "符合码数"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewCheckBoxColumn21.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn21.HeaderText = "张数"
        Me.DataGridViewCheckBoxColumn21.Name = "DataGridViewCheckBoxColumn21"
        Me.DataGridViewCheckBoxColumn21.Width = 50
        Me.Button63.Location = New System.Drawing.Point(297, 147)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(65, 36)
        Me.Button63.TabIndex = 3
        Me.Button63.Text = "选取一"
        Me.Button63.UseVisualStyleBackColor = True
        Me.Button64.Location = New System.Drawing.Point(297, 105)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(65, 36)
        Me.Button64.TabIndex = 2
        Me.Button64.Text = "添加一行"
        Me.Button64.UseVisualStyleBackColor = True
        Me.Button65.Location = New System.Drawing.Point(297, 63)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(65, 36)
        Me.Button65.TabIndex = 1
        Me.Button65.Text = "删除一行"
        Me.Button65.UseVisualStyleBackColor = True
        GroupBox29.Controls.Add(Me.CheckBox71)
        GroupBox29.Controls.Add(Me.ComboBox11)
        GroupBox29.Controls.Add(Me.ComboBox12)
        GroupBox29.Controls.Add(Me.Button48)
        GroupBox29.Controls.Add(Me.RadioButton97)
        GroupBox29.Controls.Add(Me.RadioButton98)
        GroupBox29.Controls.Add(Me.Label66)
        GroupBox29.Controls.Add(Me.Label67)
        GroupBox29.Location = New System.Drawing.Point(16, 6)
        GroupBox29.Name = "GroupBox29"
        GroupBox29.Size = New System.Drawing.Size(747, 50)
        GroupBox29.TabIndex = 49
        GroupBox29.TabStop = False
        GroupBox29.Text = "GroupBox29"
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Location = New System.Drawing.Point(238, 21)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox71.TabIndex = 31
        Me.CheckBox71.Text = "锁定模式"
        Me.CheckBox71.UseVisualStyleBackColor = True
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.FormattingEnabled = True
    End Sub

End Class
