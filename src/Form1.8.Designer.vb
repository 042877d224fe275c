Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label86.Location = New System.Drawing.Point(20, 33)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(29, 12)
        Me.Label86.TabIndex = 27
        Me.Label86.Text = "厘米："
        Me.Button35.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button35.Location = New System.Drawing.Point(297, 177)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(65, 36)
        Me.Button35.TabIndex = 12
        Me.Button35.Text = "删除号码"
        Me.Button35.UseVisualStyleBackColor = True
        Me.dgv多组不定位匹配1.AllowUserToAddRows = False
        Me.dgv多组不定位匹配1.AllowUserToDeleteRows = False
        Me.dgv多组不定位匹配1.AllowUserToResizeColumns = False
        Me.dgv多组不定位匹配1.AllowUserToResizeRows = False
        Me.dgv多组不定位匹配1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组不定位匹配1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.dgv多组不定位匹配1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组不定位匹配1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column4})
        Me.dgv多组不定位匹配1.EnableHeadersVisualStyles = False
        Me.dgv多组不定位匹配1.Location = New System.Drawing.Point(6, 63)
        Me.dgv多组不定位匹配1.Name = "dgv多组不定位匹配1"
        Me.dgv多组不定位匹配1.RowHeadersVisible = False
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组不定位匹配1.RowsDefaultCellStyle = DataGridViewCellStyle23
        Me.dgv多组不定位匹配1.RowTemplate.Height = 18
        Me.dgv多组不定位匹配1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组不定位匹配1.Size = New System.Drawing.Size(287, 263)
        Me.dgv多组不定位匹配1.TabIndex = 11
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 140.3509!
        Me.Column1.HeaderText = "厘米："
        Me.Column1.Name = "Column1"
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.FillWeight = 82.46239!
        Me.Column2.HeaderText = "号码"
        Me.Column2.Name = "Column2"
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column4.FillWeight = 84.28545!
        Me.Column4.HeaderText = "指示"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 50
        Me.Button36.Location = New System.Drawing.Point(297, 139)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(65, 36)
        Me.Button36.TabIndex = 3
        Me.Button36.Text = "增加指示"
        Me.Button36.UseVisualStyleBackColor = True
        Me.Button37.Location = New System.Drawing.Point(297, 101)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(65, 36)
        Me.Button37.TabIndex = 2
        Me.Button37.Text = "增加号码"
        Me.Button37.UseVisualStyleBackColor = True
        Me.Button38.Location = New System.Drawing.Point(297, 63)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(65, 36)
        Me.Button38.TabIndex = 1
        Me.Button38.Text = "增加厘米"
        Me.Button38.UseVisualStyleBackColor = True
        Me.GroupBox38.Controls.Add(Me.Panel8)
        Me.GroupBox38.Controls.Add(Me.Button424)
        Me.GroupBox38.Controls.Add(Me.Button184)
        Me.GroupBox38.Controls.Add(Me.Button71)
        Me.GroupBox38.Controls.Add(Me.CheckBox79)
        Me.GroupBox38.Controls.Add(Me.CheckBox80)
        Me.GroupBox38.Controls.Add(Me.ComboBox28)
        Me.GroupBox38.Controls.Add(Me.Label132)
        Me.GroupBox38.Controls.Add(Me.TextBox25)
        Me.GroupBox38.Controls.Add(Me.Label134)
        Me.GroupBox38.Controls.Add(Me.Button100)
        Me.GroupBox38.Controls.Add(Me.dgv多组不定位匹配2)
        Me.GroupBox38.Controls.Add(Me.Button101)
        Me.GroupBox38.Controls.Add(Me.Button118)
        Me.GroupBox38.Controls.Add(Me.Button119)
        Me.GroupBox38.Controls.Add(Me.CheckBox78)
        Me.GroupBox38.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox38.Location = New System.Drawing.Point(386, 3)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(367, 457)
        Me.GroupBox38.TabIndex = 50
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = " 动态不定位方式二: 号码"
        Me.Panel8.Controls.Add(Me.Panel9)
        Me.Panel8.Controls.Add(Me.Panel10)
        Me.Panel8.Location = New System.Drawing.Point(4, 363)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(360, 88)
        Me.Panel8.TabIndex = 97
        Me.Panel8.Tag = "不定位方式二"
        Me.Panel9.Controls.Add(Me.NumericUpDown107)
        Me.Panel9.Controls.Add(Me.Label46)
        Me.Panel9.Controls.Add(Me.Label47)
        Me.Panel9.Controls.Add(Me.NumericUpDown108)
        Me.Panel9.Controls.Add(Me.NumericUpDown109)
        Me.Panel9.Controls.Add(Me.NumericUpDown110)
        Me.Panel9.Controls.Add(Me.Label48)
        Me.Panel9.Controls.Add(Me.Label49)
        Me.Panel9.Controls.Add(Me.Label50)
        Me.Panel9.Controls.Add(Me.NumericUpDown111)
        Me.Panel9.Controls.Add(Me.NumericUpDown112)
        Me.Panel9.Controls.Add(Me.Label51)
        Me.Panel9.Controls.Add(Me.Label52)
        Me.Panel9.Controls.Add(Me.Label53)
        Me.Panel9.Controls.Add(Me.NumericUpDown113)
        Me.Panel9.Controls.Add(Me.NumericUpDown114)
        Me.Panel9.Controls.Add(Me.NumericUpDown115)
        Me.Panel9.Controls.Add(Me.Label54)
        Me.Panel9.Controls.Add(Me.NumericUpDown116)
        Me.Panel9.Controls.Add(Me.NumericUpDown117)
        Me.Panel9.Controls.Add(Me.NumericUpDown118)
        Me.Panel9.Controls.Add(Me.Label72)
        Me.Panel9.Controls.Add(Me.Label84)
        Me.Panel9.Controls.Add(Me.Label85)
        Me.Panel9.Location = New System.Drawing.Point(1, 3)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(355, 78)
        Me.Panel9.TabIndex = 35
        Me.Panel9.Tag = "不定位方式二左前二"
        Me.NumericUpDown107.Location = New System.Drawing.Point(298, 51)
        Me.NumericUpDown107.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown107.Name = "NumericUpDown107"
        Me.NumericUpDown107.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown107.TabIndex = 64
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label46.Location = New System.Drawing.Point(2, 7)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(59, 12)
        Me.Label46.TabIndex = 17
        Me.Label46.Text = "定位左二："
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label47.Location = New System.Drawing.Point(115, 7)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(11, 12)
        Me.Label47.TabIndex = 32
        Me.Label47.Text = "无"
        Me.NumericUpDown108.Location = New System.Drawing.Point(233, 51)
        Me.NumericUpDown108.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown108.Name = "NumericUpDown108"
        Me.NumericUpDown108.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown108.TabIndex = 63
        Me.NumericUpDown109.Location = New System.Drawing.Point(61, 3)
        Me.NumericUpDown109.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown109.Name = "NumericUpDown109"
        Me.NumericUpDown109.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown109.TabIndex = 37
        Me.NumericUpDown110.Location = New System.Drawing.Point(126, 3)
        Me.NumericUpDown110.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown110.Name = "NumericUpDown110"
        Me.NumericUpDown110.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown110.TabIndex = 38
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label48.Location = New System.Drawing.Point(180, 7)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(53, 12)
        Me.Label48.TabIndex = 39
        Me.Label48.Text = "定位右二："
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label49.Location = New System.Drawing.Point(287, 55)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(11, 12)
        Me.Label49.TabIndex = 62
        Me.Label49.Text = "无"
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label50.Location = New System.Drawing.Point(287, 7)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(11, 12)
        Me.Label50.TabIndex = 40
        Me.Label50.Text = "无"
        Me.NumericUpDown111.Location = New System.Drawing.Point(233, 3)
        Me.NumericUpDown111.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown111.Name = "NumericUpDown111"
        Me.NumericUpDown111.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown111.TabIndex = 41
        Me.NumericUpDown112.Location = New System.Drawing.Point(298, 3)
        Me.NumericUpDown112.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown112.Name = "NumericUpDown112"
        Me.NumericUpDown112.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown112.TabIndex = 42
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label51.Location = New System.Drawing.Point(8, 31)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(53, 12)
        Me.Label51.TabIndex = 49
        Me.Label51.Text = "定位左一："
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label52.Location = New System.Drawing.Point(186, 55)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(47, 12)
        Me.Label52.TabIndex = 61
        Me.Label52.Text = "不定："
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label53.Location = New System.Drawing.Point(115, 31)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(11, 12)
        Me.Label53.TabIndex = 50
        Me.Label53.Text = "无"
        Me.NumericUpDown113.Location = New System.Drawing.Point(61, 27)
        Me.NumericUpDown113.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown113.Name = "NumericUpDown113"
        Me.NumericUpDown113.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown113.TabIndex = 51
        Me.NumericUpDown114.Location = New System.Drawing.Point(126, 27)
        Me.NumericUpDown114.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown114.Name = "NumericUpDown114"
        Me.NumericUpDown114.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown114.TabIndex = 52
        Me.NumericUpDown115.Location = New System.Drawing.Point(126, 51)
        Me.NumericUpDown115.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown115.Name = "NumericUpDown115"
        Me.NumericUpDown115.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown115.TabIndex = 60
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label54.Location = New System.Drawing.Point(180, 31)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(53, 12)
        Me.Label54.TabIndex = 53
        Me.Label54.Text = "定位右一："
        Me.NumericUpDown116.Location = New System.Drawing.Point(298, 27)
        Me.NumericUpDown116.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown116.Name = "NumericUpDown116"
        Me.NumericUpDown116.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown116.TabIndex = 56
        Me.NumericUpDown117.Location = New System.Drawing.Point(61, 51)
        Me.NumericUpDown117.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown117.Name = "NumericUpDown117"
        Me.NumericUpDown117.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown117.TabIndex = 59
        Me.NumericUpDown118.Location = New System.Drawing.Point(233, 27)
        Me.NumericUpDown118.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown118.Name = "NumericUpDown118"
        Me.NumericUpDown118.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown118.TabIndex = 55
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label72.Location = New System.Drawing.Point(287, 31)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(11, 12)
        Me.Label72.TabIndex = 54
        Me.Label72.Text = "无"
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label84.Location = New System.Drawing.Point(8, 55)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(53, 12)
        Me.Label84.TabIndex = 57
        Me.Label84.Text = "定位右前："
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label85.Location = New System.Drawing.Point(115, 55)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(11, 12)
        Me.Label85.TabIndex = 58
        Me.Label85.Text = "无"
        Me.Panel10.Controls.Add(Me.Label87)
        Me.Panel10.Controls.Add(Me.Label88)
        Me.Panel10.Controls.Add(Me.NumericUpDown119)
        Me.Panel10.Controls.Add(Me.NumericUpDown120)
        Me.Panel10.Controls.Add(Me.Label100)
        Me.Panel10.Controls.Add(Me.Label111)
        Me.Panel10.Controls.Add(Me.NumericUpDown121)
        Me.Panel10.Controls.Add(Me.NumericUpDown122)
        Me.Panel10.Controls.Add(Me.NumericUpDown123)
        Me.Panel10.Controls.Add(Me.Label112)
        Me.Panel10.Controls.Add(Me.NumericUpDown124)
        Me.Panel10.Controls.Add(Me.Label113)
        Me.Panel10.Controls.Add(Me.Label114)
        Me.Panel10.Controls.Add(Me.NumericUpDown125)
        Me.Panel10.Controls.Add(Me.Label117)
        Me.Panel10.Controls.Add(Me.NumericUpDown126)
        Me.Panel10.Location = New System.Drawing.Point(2, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(355, 55)
        Me.Panel10.TabIndex = 34
        Me.Panel10.Tag = "不定位方式二左后二"
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label87.Location = New System.Drawing.Point(7, 8)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(53, 12)
        Me.Label87.TabIndex = 17
        Me.Label87.Text = "定位左后："
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label88.Location = New System.Drawing.Point(114, 8)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(11, 12)
        Me.Label88.TabIndex = 32
        Me.Label88.Text = "无"
        Me.NumericUpDown119.Location = New System.Drawing.Point(60, 4)
        Me.NumericUpDown119.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown119.Name = "NumericUpDown119"
        Me.NumericUpDown119.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown119.TabIndex = 37
        Me.NumericUpDown120.Location = New System.Drawing.Point(125, 4)
        Me.NumericUpDown120.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown120.Name = "NumericUpDown120"
        Me.NumericUpDown120.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown120.TabIndex = 38
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label100.Location = New System.Drawing.Point(181, 8)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(53, 12)
        Me.Label100.TabIndex = 39
        Me.Label100.Text = "定位右后："
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label111.Location = New System.Drawing.Point(288, 8)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(11, 12)
        Me.Label111.TabIndex = 40
        Me.Label111.Text = "无"
        Me.NumericUpDown121.Location = New System.Drawing.Point(234, 4)
        Me.NumericUpDown121.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown121.Name = "NumericUpDown121"
        Me.NumericUpDown121.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown121.TabIndex = 41
        Me.NumericUpDown122.Location = New System.Drawing.Point(299, 4)
        Me.NumericUpDown122.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown122.Name = "NumericUpDown122"
        Me.NumericUpDown122.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown122.TabIndex = 42
        Me.NumericUpDown123.Location = New System.Drawing.Point(299, 28)
        Me.NumericUpDown123.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown123.Name = "NumericUpDown123"
        Me.NumericUpDown123.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown123.TabIndex = 56
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label112.Location = New System.Drawing.Point(13, 32)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(47, 12)
        Me.Label112.TabIndex = 49
        Me.Label112.Text = "不定："
        Me.NumericUpDown124.Location = New System.Drawing.Point(234, 28)
        Me.NumericUpDown124.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown124.Name = "NumericUpDown124"
        Me.NumericUpDown124.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown124.TabIndex = 55
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label113.Location = New System.Drawing.Point(114, 32)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(11, 12)
        Me.Label113.TabIndex = 50
        Me.Label113.Text = "无"
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label114.Location = New System.Drawing.Point(288, 32)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(11, 12)
        Me.Label114.TabIndex = 54
        Me.Label114.Text = "无"
        Me.NumericUpDown125.Location = New System.Drawing.Point(60, 28)
        Me.NumericUpDown125.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown125.Name = "NumericUpDown125"
        Me.NumericUpDown125.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown125.TabIndex = 51
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label117.Location = New System.Drawing.Point(187, 32)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(47, 12)
        Me.Label117.TabIndex = 53
        Me.Label117.Text = "不定："
        Me.NumericUpDown126.Location = New System.Drawing.Point(125, 28)
        Me.NumericUpDown126.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown126.Name = "NumericUpDown126"
        Me.NumericUpDown126.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown126.TabIndex = 52
        Me.Button424.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button424.Location = New System.Drawing.Point(297, 215)
        Me.Button424.Name = "Button424"
        Me.Button424.Size = New System.Drawing.Size(65, 36)
        Me.Button424.TabIndex = 95
        Me.Button424.Text = "添加组"
        Me.Button424.UseVisualStyleBackColor = True
        Me.Button184.Location = New System.Drawing.Point(297, 291)
        Me.Button184.Name = "Button184"
        Me.Button184.Size = New System.Drawing.Size(65, 36)
        Me.Button184.TabIndex = 94
        Me.Button184.Text = "拷贝组"
        Me.Button184.UseVisualStyleBackColor = True
        Me.Button71.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button71.Location = New System.Drawing.Point(297, 253)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(65, 36)
        Me.Button71.TabIndex = 93
        Me.Button71.Text = "删除组"
        Me.Button71.UseVisualStyleBackColor = True
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Location = New System.Drawing.Point(122, 337)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox79.TabIndex = 48
        Me.CheckBox79.Text = "反选"
        Me.CheckBox79.UseVisualStyleBackColor = True
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.Location = New System.Drawing.Point(170, 337)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox80.TabIndex = 47
        Me.CheckBox80.Text = "指示"
        Me.CheckBox80.UseVisualStyleBackColor = True
        Me.ComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"一星", "二星", "三星", "四星", "五星", "动态前四星", "动态后四星", "动态前四直", "动态后四直", "动态通选四星", "动态前三中二", "动态后三中二", "动态三中三", "动态通选三星"})
        Me.ComboBox28.Location = New System.Drawing.Point(137, 28)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(90, 20)
        Me.ComboBox28.TabIndex = 42
        Me.ComboBox28.Tag = "厘米："
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label132.Location = New System.Drawing.Point(120, 32)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(17, 12)
        Me.Label132.TabIndex = 41
        Me.Label132.Text = "＝"
        Me.TextBox25.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox25.Location = New System.Drawing.Point(48, 28)
        Me.TextBox25.Multiline = True
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(72, 21)
        Me.TextBox25.TabIndex = 28
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(19, 32)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(29, 12)
        Me.Label134.TabIndex = 27
        Me.Label134.Text = "厘米："
        Me.Button100.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button100.Location = New System.Drawing.Point(297, 177)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(65, 36)
        Me.Button100.TabIndex = 12
        Me.Button100.Text = "删除号码"
        Me.Button100.UseVisualStyleBackColor = True
        Me.dgv多组不定位匹配2.AllowUserToAddRows = False
        Me.dgv多组不定位匹配2.AllowUserToDeleteRows = False
        Me.dgv多组不定位匹配2.AllowUserToResizeColumns = False
        Me.dgv多组不定位匹配2.AllowUserToResizeRows = False
        Me.dgv多组不定位匹配2.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组不定位匹配2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.dgv多组不定位匹配2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组不定位匹配2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewCheckBoxColumn5})
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组不定位匹配2.DefaultCellStyle = DataGridViewCellStyle16
        Me.dgv多组不定位匹配2.EnableHeadersVisualStyles = False
        Me.dgv多组不定位匹配2.Location = New System.Drawing.Point(6, 63)
        Me.dgv多组不定位匹配2.Name = "dgv多组不定位匹配2"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组不定位匹配2.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.dgv多组不定位匹配2.RowHeadersVisible = False
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组不定位匹配2.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.dgv多组不定位匹配2.RowTemplate.Height = 18
        Me.dgv多组不定位匹配2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组不定位匹配2.Size = New System.Drawing.Size(287, 263)
        Me.dgv多组不定位匹配2.TabIndex = 11
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn9.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn9.HeaderText = "厘米："
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn10.HeaderText = "号码"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewCheckBoxColumn5.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn5.HeaderText = "指示"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.Width = 50
        Me.Button101.Location = New System.Drawing.Point(297, 139)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(65, 36)
        Me.Button101.TabIndex = 3
        Me.Button101.Text = "增加指示"
        Me.Button101.UseVisualStyleBackColor = True
        Me.Button118.Location = New System.Drawing.Point(297, 101)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(65, 36)
    End Sub

End Class
