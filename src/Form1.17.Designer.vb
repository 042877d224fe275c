Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label166 As Label
    Friend WithEvents Label168 As Label
    Friend WithEvents Label170 As Label
    Friend WithEvents Panel32 As Panel
    Friend WithEvents Label172 As Label
    Friend WithEvents Label173 As Label
    Friend WithEvents NumericUpDown74 As NumericUpDown
    Friend WithEvents NumericUpDown75 As NumericUpDown
    Friend WithEvents Label175 As Label
    Friend WithEvents Label177 As Label
    Friend WithEvents NumericUpDown76 As NumericUpDown
    Friend WithEvents NumericUpDown77 As NumericUpDown
    Friend WithEvents NumericUpDown227 As NumericUpDown
    Friend WithEvents Label296 As Label
    Friend WithEvents NumericUpDown228 As NumericUpDown
    Friend WithEvents Label297 As Label
    Friend WithEvents Label298 As Label
    Friend WithEvents NumericUpDown229 As NumericUpDown
    Friend WithEvents Label299 As Label
    Friend WithEvents NumericUpDown230 As NumericUpDown
    Friend WithEvents Button432 As Button
    Friend WithEvents Button192 As Button
    Friend WithEvents Button170 As Button
    Friend WithEvents CheckBox85 As CheckBox
    Friend WithEvents CheckBox86 As CheckBox
    Friend WithEvents ComboBox32 As ComboBox
    Friend WithEvents Label146 As Label
    Friend WithEvents TextBox89 As TextBox
    Friend WithEvents Label148 As Label
    Friend WithEvents Button124 As Button
    Friend WithEvents dgv多组两码合 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn11 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button125 As System.Windows.Forms.Button
    Friend WithEvents Button126 As System.Windows.Forms.Button
    Friend WithEvents Button127 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Button433 As System.Windows.Forms.Button
    Friend WithEvents Button194 As System.Windows.Forms.Button
    Friend WithEvents Button172 As System.Windows.Forms.Button
    Friend WithEvents CheckBox135 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox136 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents dgv多组两码合1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown231 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown232 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown233 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown234 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown235 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown236 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown237 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown238 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown239 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown240 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown241 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown242 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown243 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown244 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown245 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown246 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown247 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown248 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown249 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown250 As System.Windows.Forms.NumericUpDown

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label166.Location = New System.Drawing.Point(287, 31)
        Me.Label166.Name = StringResources.StringTable.GetString(38050)
        Me.Label166.Size = New System.Drawing.Size(11, 12)
        Me.Label166.TabIndex = 54
        Me.Label166.Text = StringResources.StringTable.GetString(2348)
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label168.Location = New System.Drawing.Point(8, 55)
        Me.Label168.Name = StringResources.StringTable.GetString(38070)
        Me.Label168.Size = New System.Drawing.Size(53, 12)
        Me.Label168.TabIndex = 57
        Me.Label168.Text = StringResources.StringTable.GetString(7620)
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label170.Location = New System.Drawing.Point(115, 55)
        Me.Label170.Name = StringResources.StringTable.GetString(38090)
        Me.Label170.Size = New System.Drawing.Size(11, 12)
        Me.Label170.TabIndex = 58
        Me.Label170.Text = StringResources.StringTable.GetString(2348)
        Me.Panel32.Controls.Add(Me.Label172)
        Me.Panel32.Controls.Add(Me.Label173)
        Me.Panel32.Controls.Add(Me.NumericUpDown74)
        Me.Panel32.Controls.Add(Me.NumericUpDown75)
        Me.Panel32.Controls.Add(Me.Label175)
        Me.Panel32.Controls.Add(Me.Label177)
        Me.Panel32.Controls.Add(Me.NumericUpDown76)
        Me.Panel32.Controls.Add(Me.NumericUpDown77)
        Me.Panel32.Controls.Add(Me.NumericUpDown227)
        Me.Panel32.Controls.Add(Me.Label296)
        Me.Panel32.Controls.Add(Me.NumericUpDown228)
        Me.Panel32.Controls.Add(Me.Label297)
        Me.Panel32.Controls.Add(Me.Label298)
        Me.Panel32.Controls.Add(Me.NumericUpDown229)
        Me.Panel32.Controls.Add(Me.Label299)
        Me.Panel32.Controls.Add(Me.NumericUpDown230)
        Me.Panel32.Location = New System.Drawing.Point(2, 3)
        Me.Panel32.Name = StringResources.StringTable.GetString(38110)
        Me.Panel32.Size = New System.Drawing.Size(355, 55)
        Me.Panel32.TabIndex = 34
        Me.Panel32.Tag = StringResources.StringTable.GetString(7668)
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label172.Location = New System.Drawing.Point(7, 8)
        Me.Label172.Name = StringResources.StringTable.GetString(38128)
        Me.Label172.Size = New System.Drawing.Size(53, 12)
        Me.Label172.TabIndex = 17
        Me.Label172.Text = StringResources.StringTable.GetString(1032)
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label173.Location = New System.Drawing.Point(114, 8)
        Me.Label173.Name = StringResources.StringTable.GetString(38148)
        Me.Label173.Size = New System.Drawing.Size(11, 12)
        Me.Label173.TabIndex = 32
        Me.Label173.Text = StringResources.StringTable.GetString(2348)
        Me.NumericUpDown74.Location = New System.Drawing.Point(60, 4)
        Me.NumericUpDown74.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown74.Name = StringResources.StringTable.GetString(38168)
        Me.NumericUpDown74.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown74.TabIndex = 37
        Me.NumericUpDown75.Location = New System.Drawing.Point(125, 4)
        Me.NumericUpDown75.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown75.Name = StringResources.StringTable.GetString(38202)
        Me.NumericUpDown75.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown75.TabIndex = 38
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label175.Location = New System.Drawing.Point(181, 8)
        Me.Label175.Name = StringResources.StringTable.GetString(38236)
        Me.Label175.Size = New System.Drawing.Size(53, 12)
        Me.Label175.TabIndex = 39
        Me.Label175.Text = StringResources.StringTable.GetString(7796)
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label177.Location = New System.Drawing.Point(288, 8)
        Me.Label177.Name = StringResources.StringTable.GetString(38256)
        Me.Label177.Size = New System.Drawing.Size(11, 12)
        Me.Label177.TabIndex = 40
        Me.Label177.Text = StringResources.StringTable.GetString(2348)
        Me.NumericUpDown76.Location = New System.Drawing.Point(234, 4)
        Me.NumericUpDown76.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown76.Name = StringResources.StringTable.GetString(38276)
        Me.NumericUpDown76.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown76.TabIndex = 41
        Me.NumericUpDown77.Location = New System.Drawing.Point(299, 4)
        Me.NumericUpDown77.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown77.Name = StringResources.StringTable.GetString(38310)
        Me.NumericUpDown77.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown77.TabIndex = 42
        Me.NumericUpDown227.Location = New System.Drawing.Point(299, 28)
        Me.NumericUpDown227.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown227.Name = StringResources.StringTable.GetString(38344)
        Me.NumericUpDown227.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown227.TabIndex = 56
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label296.Location = New System.Drawing.Point(13, 32)
        Me.Label296.Name = StringResources.StringTable.GetString(38380)
        Me.Label296.Size = New System.Drawing.Size(47, 12)
        Me.Label296.TabIndex = 49
        Me.Label296.Text = StringResources.StringTable.GetString(7946)
        Me.NumericUpDown228.Location = New System.Drawing.Point(234, 28)
        Me.NumericUpDown228.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown228.Name = StringResources.StringTable.GetString(38400)
        Me.NumericUpDown228.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown228.TabIndex = 55
        Me.Label297.AutoSize = True
        Me.Label297.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label297.Location = New System.Drawing.Point(114, 32)
        Me.Label297.Name = StringResources.StringTable.GetString(38436)
        Me.Label297.Size = New System.Drawing.Size(11, 12)
        Me.Label297.TabIndex = 50
        Me.Label297.Text = StringResources.StringTable.GetString(2348)
        Me.Label298.AutoSize = True
        Me.Label298.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label298.Location = New System.Drawing.Point(288, 32)
        Me.Label298.Name = StringResources.StringTable.GetString(38456)
        Me.Label298.Size = New System.Drawing.Size(11, 12)
        Me.Label298.TabIndex = 54
        Me.Label298.Text = StringResources.StringTable.GetString(2348)
        Me.NumericUpDown229.Location = New System.Drawing.Point(60, 28)
        Me.NumericUpDown229.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown229.Name = StringResources.StringTable.GetString(38476)
        Me.NumericUpDown229.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown229.TabIndex = 51
        Me.Label299.AutoSize = True
        Me.Label299.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label299.Location = New System.Drawing.Point(187, 32)
        Me.Label299.Name = StringResources.StringTable.GetString(38512)
        Me.Label299.Size = New System.Drawing.Size(47, 12)
        Me.Label299.TabIndex = 53
        Me.Label299.Text = StringResources.StringTable.GetString(8080)
        Me.NumericUpDown230.Location = New System.Drawing.Point(125, 28)
        Me.NumericUpDown230.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown230.Name = StringResources.StringTable.GetString(38532)
        Me.NumericUpDown230.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown230.TabIndex = 52
        Me.Button432.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button432.Location = New System.Drawing.Point(295, 229)
        Me.Button432.Name = StringResources.StringTable.GetString(38568)
        Me.Button432.Size = New System.Drawing.Size(65, 36)
        Me.Button432.TabIndex = 95
        Me.Button432.Text = StringResources.StringTable.GetString(2256)
        Me.Button432.UseVisualStyleBackColor = True
        Me.Button192.Location = New System.Drawing.Point(295, 315)
        Me.Button192.Name = StringResources.StringTable.GetString(38590)
        Me.Button192.Size = New System.Drawing.Size(65, 36)
        Me.Button192.TabIndex = 94
        Me.Button192.Text = StringResources.StringTable.GetString(2288)
        Me.Button192.UseVisualStyleBackColor = True
        Me.Button170.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button170.Location = New System.Drawing.Point(295, 272)
        Me.Button170.Name = StringResources.StringTable.GetString(38612)
        Me.Button170.Size = New System.Drawing.Size(65, 36)
        Me.Button170.TabIndex = 93
        Me.Button170.Text = StringResources.StringTable.GetString(2316)
        Me.Button170.UseVisualStyleBackColor = True
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.Location = New System.Drawing.Point(109, 360)
        Me.CheckBox85.Name = StringResources.StringTable.GetString(38634)
        Me.CheckBox85.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox85.TabIndex = 48
        Me.CheckBox85.Text = StringResources.StringTable.GetString(2606)
        Me.CheckBox85.UseVisualStyleBackColor = True
        Me.CheckBox86.AutoSize = True
        Me.CheckBox86.Location = New System.Drawing.Point(157, 360)
        Me.CheckBox86.Name = StringResources.StringTable.GetString(38658)
        Me.CheckBox86.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox86.TabIndex = 47
        Me.CheckBox86.Text = StringResources.StringTable.GetString(1146)
        Me.CheckBox86.UseVisualStyleBackColor = True
        Me.ComboBox32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {StringResources.StringTable.GetString(2636), StringResources.StringTable.GetString(2642), StringResources.StringTable.GetString(2648), StringResources.StringTable.GetString(2654), StringResources.StringTable.GetString(2660), StringResources.StringTable.GetString(2668), StringResources.StringTable.GetString(2676), StringResources.StringTable.GetString(2684), StringResources.StringTable.GetString(2692), StringResources.StringTable.GetString(2700), StringResources.StringTable.GetString(2708), StringResources.StringTable.GetString(2718), StringResources.StringTable.GetString(2728), StringResources.StringTable.GetString(2738)})
        Me.ComboBox32.Location = New System.Drawing.Point(147, 22)
        Me.ComboBox32.Name = StringResources.StringTable.GetString(38682)
        Me.ComboBox32.Size = New System.Drawing.Size(90, 20)
        Me.ComboBox32.TabIndex = 42
        Me.ComboBox32.Tag = StringResources.StringTable.GetString(2770)
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label146.Location = New System.Drawing.Point(130, 26)
        Me.Label146.Name = StringResources.StringTable.GetString(38706)
        Me.Label146.Size = New System.Drawing.Size(17, 12)
        Me.Label146.TabIndex = 41
        Me.Label146.Text = StringResources.StringTable.GetString(2798)
        Me.TextBox89.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox89.Location = New System.Drawing.Point(58, 22)
        Me.TextBox89.Multiline = True
        Me.TextBox89.Name = StringResources.StringTable.GetString(38726)
        Me.TextBox89.Size = New System.Drawing.Size(72, 21)
        Me.TextBox89.TabIndex = 28
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(17, 26)
        Me.Label148.Name = StringResources.StringTable.GetString(38748)
        Me.Label148.Size = New System.Drawing.Size(41, 12)
        Me.Label148.TabIndex = 27
        Me.Label148.Text = StringResources.StringTable.GetString(38768)
        Me.Button124.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button124.Location = New System.Drawing.Point(295, 186)
        Me.Button124.Name = StringResources.StringTable.GetString(38778)
        Me.Button124.Size = New System.Drawing.Size(65, 36)
        Me.Button124.TabIndex = 12
        Me.Button124.Text = StringResources.StringTable.GetString(2462)
        Me.Button124.UseVisualStyleBackColor = True
        Me.dgv多组两码合.AllowUserToAddRows = False
        Me.dgv多组两码合.AllowUserToDeleteRows = False
        Me.dgv多组两码合.AllowUserToResizeColumns = False
        Me.dgv多组两码合.AllowUserToResizeRows = False
        Me.dgv多组两码合.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码合.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv多组两码合.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码合.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewCheckBoxColumn11})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组两码合.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv多组两码合.EnableHeadersVisualStyles = False
        Me.dgv多组两码合.Location = New System.Drawing.Point(6, 57)
        Me.dgv多组两码合.Name = StringResources.StringTable.GetString(38800)
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码合.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv多组两码合.RowHeadersVisible = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组两码合.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgv多组两码合.RowTemplate.Height = 18
        Me.dgv多组两码合.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码合.Size = New System.Drawing.Size(287, 297)
        Me.dgv多组两码合.TabIndex = 11
        Me.DataGridViewTextBoxColumn35.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn35.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn35.HeaderText = StringResources.StringTable.GetString(38768)
        Me.DataGridViewTextBoxColumn35.Name = StringResources.StringTable.GetString(38820)
        Me.DataGridViewTextBoxColumn35.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn36.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn36.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn36.HeaderText = StringResources.StringTable.GetString(2942)
        Me.DataGridViewTextBoxColumn36.Name = StringResources.StringTable.GetString(38878)
        Me.DataGridViewTextBoxColumn36.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewCheckBoxColumn11.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn11.HeaderText = StringResources.StringTable.GetString(1146)
        Me.DataGridViewCheckBoxColumn11.Name = StringResources.StringTable.GetString(38936)
        Me.DataGridViewCheckBoxColumn11.Width = 50
        Me.Button125.Location = New System.Drawing.Point(295, 143)
        Me.Button125.Name = StringResources.StringTable.GetString(38996)
        Me.Button125.Size = New System.Drawing.Size(65, 36)
        Me.Button125.TabIndex = 3
        Me.Button125.Text = StringResources.StringTable.GetString(2490)
        Me.Button125.UseVisualStyleBackColor = True
        Me.Button126.Location = New System.Drawing.Point(295, 100)
        Me.Button126.Name = StringResources.StringTable.GetString(39018)
        Me.Button126.Size = New System.Drawing.Size(65, 36)
        Me.Button126.TabIndex = 2
        Me.Button126.Text = StringResources.StringTable.GetString(2518)
        Me.Button126.UseVisualStyleBackColor = True
        Me.Button127.Location = New System.Drawing.Point(295, 57)
        Me.Button127.Name = StringResources.StringTable.GetString(39040)
        Me.Button127.Size = New System.Drawing.Size(65, 36)
        Me.Button127.TabIndex = 1
        Me.Button127.Text = StringResources.StringTable.GetString(2546)
        Me.Button127.UseVisualStyleBackColor = True
        Me.GroupBox5.Controls.Add(Me.CheckBox23)
        Me.GroupBox5.Controls.Add(Me.Panel33)
        Me.GroupBox5.Controls.Add(Me.Button433)
        Me.GroupBox5.Controls.Add(Me.Button194)
        Me.GroupBox5.Controls.Add(Me.Button172)
        Me.GroupBox5.Controls.Add(Me.CheckBox135)
        Me.GroupBox5.Controls.Add(Me.CheckBox136)
        Me.GroupBox5.Controls.Add(Me.ComboBox19)
        Me.GroupBox5.Controls.Add(Me.Label56)
        Me.GroupBox5.Controls.Add(Me.TextBox95)
        Me.GroupBox5.Controls.Add(Me.Label90)
        Me.GroupBox5.Controls.Add(Me.Button43)
        Me.GroupBox5.Controls.Add(Me.dgv多组两码合1)
        Me.GroupBox5.Controls.Add(Me.Button59)
        Me.GroupBox5.Controls.Add(Me.Button60)
        Me.GroupBox5.Controls.Add(Me.Button61)
        Me.GroupBox5.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(403, 6)
        Me.GroupBox5.Name = StringResources.StringTable.GetString(39062)
        Me.GroupBox5.Size = New System.Drawing.Size(362, 471)
        Me.GroupBox5.TabIndex = 54
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = StringResources.StringTable.GetString(39084)
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(218, 360)
        Me.CheckBox23.Name = StringResources.StringTable.GetString(39162)
        Me.CheckBox23.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox23.TabIndex = 100
        Me.CheckBox23.Text = StringResources.StringTable.GetString(2576)
        Me.CheckBox23.UseVisualStyleBackColor = True
        Me.Panel33.Controls.Add(Me.Panel34)
        Me.Panel33.Controls.Add(Me.Panel35)
        Me.Panel33.Location = New System.Drawing.Point(4, 379)
        Me.Panel33.Name = StringResources.StringTable.GetString(39186)
        Me.Panel33.Size = New System.Drawing.Size(360, 88)
        Me.Panel33.TabIndex = 99
        Me.Panel33.Tag = StringResources.StringTable.GetString(6890)
        Me.Panel34.Controls.Add(Me.NumericUpDown231)
        Me.Panel34.Controls.Add(Me.Label300)
        Me.Panel34.Controls.Add(Me.Label301)
        Me.Panel34.Controls.Add(Me.NumericUpDown232)
        Me.Panel34.Controls.Add(Me.NumericUpDown233)
        Me.Panel34.Controls.Add(Me.NumericUpDown234)
        Me.Panel34.Controls.Add(Me.Label302)
        Me.Panel34.Controls.Add(Me.Label303)
        Me.Panel34.Controls.Add(Me.Label304)
        Me.Panel34.Controls.Add(Me.NumericUpDown235)
        Me.Panel34.Controls.Add(Me.NumericUpDown236)
        Me.Panel34.Controls.Add(Me.Label305)
        Me.Panel34.Controls.Add(Me.Label306)
        Me.Panel34.Controls.Add(Me.Label307)
        Me.Panel34.Controls.Add(Me.NumericUpDown237)
        Me.Panel34.Controls.Add(Me.NumericUpDown238)
        Me.Panel34.Controls.Add(Me.NumericUpDown239)
        Me.Panel34.Controls.Add(Me.Label308)
        Me.Panel34.Controls.Add(Me.NumericUpDown240)
        Me.Panel34.Controls.Add(Me.NumericUpDown241)
        Me.Panel34.Controls.Add(Me.NumericUpDown242)
        Me.Panel34.Controls.Add(Me.Label309)
        Me.Panel34.Controls.Add(Me.Label310)
        Me.Panel34.Controls.Add(Me.Label311)
        Me.Panel34.Location = New System.Drawing.Point(1, 3)
        Me.Panel34.Name = StringResources.StringTable.GetString(39204)
        Me.Panel34.Size = New System.Drawing.Size(355, 78)
        Me.Panel34.TabIndex = 35
        Me.Panel34.Tag = StringResources.StringTable.GetString(6918)
        Me.NumericUpDown231.Location = New System.Drawing.Point(298, 51)
        Me.NumericUpDown231.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown231.Name = StringResources.StringTable.GetString(39222)
        Me.NumericUpDown231.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown231.TabIndex = 64
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label300.Location = New System.Drawing.Point(2, 7)
        Me.Label300.Name = StringResources.StringTable.GetString(39258)
        Me.Label300.Size = New System.Drawing.Size(59, 12)
        Me.Label300.TabIndex = 17
        Me.Label300.Text = StringResources.StringTable.GetString(6982)
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label301.Location = New System.Drawing.Point(115, 7)
        Me.Label301.Name = StringResources.StringTable.GetString(39278)
        Me.Label301.Size = New System.Drawing.Size(11, 12)
        Me.Label301.TabIndex = 32
        Me.Label301.Text = StringResources.StringTable.GetString(2348)
        Me.NumericUpDown232.Location = New System.Drawing.Point(233, 51)
        Me.NumericUpDown232.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown232.Name = StringResources.StringTable.GetString(39298)
        Me.NumericUpDown232.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown232.TabIndex = 63
        Me.NumericUpDown233.Location = New System.Drawing.Point(61, 3)
        Me.NumericUpDown233.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown233.Name = StringResources.StringTable.GetString(39334)
        Me.NumericUpDown233.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown233.TabIndex = 37
        Me.NumericUpDown234.Location = New System.Drawing.Point(126, 3)
        Me.NumericUpDown234.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown234.Name = StringResources.StringTable.GetString(39370)
        Me.NumericUpDown234.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown234.TabIndex = 38
        Me.Label302.AutoSize = True
        Me.Label302.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label302.Location = New System.Drawing.Point(180, 7)
        Me.Label302.Name = StringResources.StringTable.GetString(39406)
        Me.Label302.Size = New System.Drawing.Size(53, 12)
        Me.Label302.TabIndex = 39
        Me.Label302.Text = StringResources.StringTable.GetString(7136)
        Me.Label303.AutoSize = True
        Me.Label303.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label303.Location = New System.Drawing.Point(287, 55)
        Me.Label303.Name = StringResources.StringTable.GetString(39426)
        Me.Label303.Size = New System.Drawing.Size(11, 12)
        Me.Label303.TabIndex = 62
        Me.Label303.Text = StringResources.StringTable.GetString(2348)
        Me.Label304.AutoSize = True
        Me.Label304.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label304.Location = New System.Drawing.Point(287, 7)
        Me.Label304.Name = StringResources.StringTable.GetString(39446)
        Me.Label304.Size = New System.Drawing.Size(11, 12)
        Me.Label304.TabIndex = 40
        Me.Label304.Text = StringResources.StringTable.GetString(2348)
        Me.NumericUpDown235.Location = New System.Drawing.Point(233, 3)
        Me.NumericUpDown235.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown235.Name = StringResources.StringTable.GetString(39466)
        Me.NumericUpDown235.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown235.TabIndex = 41
        Me.NumericUpDown236.Location = New System.Drawing.Point(298, 3)
        Me.NumericUpDown236.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown236.Name = StringResources.StringTable.GetString(39502)
        Me.NumericUpDown236.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown236.TabIndex = 42
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label305.Location = New System.Drawing.Point(8, 31)
        Me.Label305.Name = StringResources.StringTable.GetString(39538)
        Me.Label305.Size = New System.Drawing.Size(53, 12)
        Me.Label305.TabIndex = 49
        Me.Label305.Text = StringResources.StringTable.GetString(7276)
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label306.Location = New System.Drawing.Point(186, 55)
        Me.Label306.Name = StringResources.StringTable.GetString(39558)
        Me.Label306.Size = New System.Drawing.Size(47, 12)
        Me.Label306.TabIndex = 61
        Me.Label306.Text = StringResources.StringTable.GetString(7308)
        Me.Label307.AutoSize = True
        Me.Label307.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label307.Location = New System.Drawing.Point(115, 31)
        Me.Label307.Name = StringResources.StringTable.GetString(39578)
        Me.Label307.Size = New System.Drawing.Size(11, 12)
        Me.Label307.TabIndex = 50
        Me.Label307.Text = StringResources.StringTable.GetString(2348)
        Me.NumericUpDown237.Location = New System.Drawing.Point(61, 27)
        Me.NumericUpDown237.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown237.Name = StringResources.StringTable.GetString(39598)
        Me.NumericUpDown237.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown237.TabIndex = 51
        Me.NumericUpDown238.Location = New System.Drawing.Point(126, 27)
        Me.NumericUpDown238.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown238.Name = StringResources.StringTable.GetString(39634)
        Me.NumericUpDown238.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown238.TabIndex = 52
        Me.NumericUpDown239.Location = New System.Drawing.Point(126, 51)
        Me.NumericUpDown239.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown239.Name = StringResources.StringTable.GetString(39670)
        Me.NumericUpDown239.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown239.TabIndex = 60
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label308.Location = New System.Drawing.Point(180, 31)
        Me.Label308.Name = StringResources.StringTable.GetString(39706)
        Me.Label308.Size = New System.Drawing.Size(53, 12)
        Me.Label308.TabIndex = 53
        Me.Label308.Text = StringResources.StringTable.GetString(7462)
        Me.NumericUpDown240.Location = New System.Drawing.Point(298, 27)
        Me.NumericUpDown240.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown240.Name = StringResources.StringTable.GetString(39726)
        Me.NumericUpDown240.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown240.TabIndex = 56
        Me.NumericUpDown241.Location = New System.Drawing.Point(61, 51)
        Me.NumericUpDown241.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown241.Name = StringResources.StringTable.GetString(39762)
        Me.NumericUpDown241.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown241.TabIndex = 59
        Me.NumericUpDown242.Location = New System.Drawing.Point(233, 27)
        Me.NumericUpDown242.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown242.Name = StringResources.StringTable.GetString(39798)
        Me.NumericUpDown242.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown242.TabIndex = 55
        Me.Label309.AutoSize = True
        Me.Label309.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label309.Location = New System.Drawing.Point(287, 31)
        Me.Label309.Name = StringResources.StringTable.GetString(39834)
        Me.Label309.Size = New System.Drawing.Size(11, 12)
        Me.Label309.TabIndex = 54
        Me.Label309.Text = StringResources.StringTable.GetString(2348)
        Me.Label310.AutoSize = True
        Me.Label310.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label310.Location = New System.Drawing.Point(8, 55)
        Me.Label310.Name = StringResources.StringTable.GetString(39854)
        Me.Label310.Size = New System.Drawing.Size(53, 12)
        Me.Label310.TabIndex = 57
        Me.Label310.Text = StringResources.StringTable.GetString(7620)
        Me.Label311.AutoSize = True
        Me.Label311.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label311.Location = New System.Drawing.Point(115, 55)
        Me.Label311.Name = StringResources.StringTable.GetString(39874)
        Me.Label311.Size = New System.Drawing.Size(11, 12)
        Me.Label311.TabIndex = 58
        Me.Label311.Text = StringResources.StringTable.GetString(2348)
        Me.Panel35.Controls.Add(Me.Label312)
        Me.Panel35.Controls.Add(Me.Label313)
        Me.Panel35.Controls.Add(Me.NumericUpDown243)
        Me.Panel35.Controls.Add(Me.NumericUpDown244)
        Me.Panel35.Controls.Add(Me.Label314)
        Me.Panel35.Controls.Add(Me.Label315)
        Me.Panel35.Controls.Add(Me.NumericUpDown245)
        Me.Panel35.Controls.Add(Me.NumericUpDown246)
        Me.Panel35.Controls.Add(Me.NumericUpDown247)
        Me.Panel35.Controls.Add(Me.Label316)
        Me.Panel35.Controls.Add(Me.NumericUpDown248)
        Me.Panel35.Controls.Add(Me.Label317)
        Me.Panel35.Controls.Add(Me.Label318)
        Me.Panel35.Controls.Add(Me.NumericUpDown249)
        Me.Panel35.Controls.Add(Me.Label319)
        Me.Panel35.Controls.Add(Me.NumericUpDown250)
        Me.Panel35.Location = New System.Drawing.Point(2, 3)
        Me.Panel35.Name = StringResources.StringTable.GetString(39894)
        Me.Panel35.Size = New System.Drawing.Size(355, 55)
        Me.Panel35.TabIndex = 34
        Me.Panel35.Tag = StringResources.StringTable.GetString(7668)
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label312.Location = New System.Drawing.Point(7, 8)
        Me.Label312.Name = StringResources.StringTable.GetString(39912)
        Me.Label312.Size = New System.Drawing.Size(53, 12)
        Me.Label312.TabIndex = 17
        Me.Label312.Text = StringResources.StringTable.GetString(1032)
        Me.Label313.AutoSize = True
        Me.Label313.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label313.Location = New System.Drawing.Point(114, 8)
        Me.Label313.Name = StringResources.StringTable.GetString(39932)
    End Sub
End Class
