Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(2, 7)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(59, 12)
        Me.Label89.TabIndex = 17
        Me.Label89.Text = "4胆拖型："
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label94.Location = New System.Drawing.Point(115, 7)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(11, 12)
        Me.Label94.TabIndex = 32
        Me.Label94.Text = "/"
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Location = New System.Drawing.Point(233, 51)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown6.TabIndex = 63
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Location = New System.Drawing.Point(61, 3)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown7.TabIndex = 37
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Location = New System.Drawing.Point(126, 3)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown13.TabIndex = 38
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label105.Location = New System.Drawing.Point(180, 7)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(53, 12)
        Me.Label105.TabIndex = 39
        Me.Label105.Text = "双胆拖型"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label106.Location = New System.Drawing.Point(287, 55)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(11, 12)
        Me.Label106.TabIndex = 62
        Me.Label106.Text = "/"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label107.Location = New System.Drawing.Point(287, 7)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(11, 12)
        Me.Label107.TabIndex = 40
        Me.Label107.Text = "/"
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Location = New System.Drawing.Point(233, 3)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown14.TabIndex = 41
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Location = New System.Drawing.Point(298, 3)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown15.TabIndex = 42
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label108.Location = New System.Drawing.Point(8, 31)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(53, 12)
        Me.Label108.TabIndex = 49
        Me.Label108.Text = "拖3组合"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label109.Location = New System.Drawing.Point(186, 55)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(47, 12)
        Me.Label109.TabIndex = 61
        Me.Label109.Text = "机选组"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label110.Location = New System.Drawing.Point(115, 31)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(11, 12)
        Me.Label110.TabIndex = 50
        Me.Label110.Text = "/"
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.Location = New System.Drawing.Point(61, 27)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown32.TabIndex = 51
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.Location = New System.Drawing.Point(126, 27)
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown33.TabIndex = 52
        '
        'NumericUpDown251
        '
        Me.NumericUpDown251.Location = New System.Drawing.Point(126, 51)
        Me.NumericUpDown251.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown251.Name = "NumericUpDown251"
        Me.NumericUpDown251.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown251.TabIndex = 60
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label320.Location = New System.Drawing.Point(180, 31)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(53, 12)
        Me.Label320.TabIndex = 53
        Me.Label320.Text = "双胆拖型"
        '
        'NumericUpDown252
        '
        Me.NumericUpDown252.Location = New System.Drawing.Point(298, 27)
        Me.NumericUpDown252.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown252.Name = "NumericUpDown252"
        Me.NumericUpDown252.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown252.TabIndex = 56
        '
        'NumericUpDown253
        '
        Me.NumericUpDown253.Location = New System.Drawing.Point(61, 51)
        Me.NumericUpDown253.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown253.Name = "NumericUpDown253"
        Me.NumericUpDown253.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown253.TabIndex = 59
        '
        'NumericUpDown254
        '
        Me.NumericUpDown254.Location = New System.Drawing.Point(233, 27)
        Me.NumericUpDown254.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown254.Name = "NumericUpDown254"
        Me.NumericUpDown254.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown254.TabIndex = 55
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label321.Location = New System.Drawing.Point(287, 31)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(11, 12)
        Me.Label321.TabIndex = 54
        Me.Label321.Text = "/"
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label322.Location = New System.Drawing.Point(8, 55)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(53, 12)
        Me.Label322.TabIndex = 57
        Me.Label322.Text = "拖2组合"
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label323.Location = New System.Drawing.Point(115, 55)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(11, 12)
        Me.Label323.TabIndex = 58
        Me.Label323.Text = "/"
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.Label324)
        Me.Panel38.Controls.Add(Me.Label325)
        Me.Panel38.Controls.Add(Me.NumericUpDown255)
        Me.Panel38.Controls.Add(Me.NumericUpDown256)
        Me.Panel38.Controls.Add(Me.Label326)
        Me.Panel38.Controls.Add(Me.Label327)
        Me.Panel38.Controls.Add(Me.NumericUpDown257)
        Me.Panel38.Controls.Add(Me.NumericUpDown258)
        Me.Panel38.Controls.Add(Me.NumericUpDown259)
        Me.Panel38.Controls.Add(Me.Label328)
        Me.Panel38.Controls.Add(Me.NumericUpDown260)
        Me.Panel38.Controls.Add(Me.Label329)
        Me.Panel38.Controls.Add(Me.Label330)
        Me.Panel38.Controls.Add(Me.NumericUpDown261)
        Me.Panel38.Controls.Add(Me.Label331)
        Me.Panel38.Controls.Add(Me.NumericUpDown262)
        Me.Panel38.Location = New System.Drawing.Point(2, 3)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(355, 55)
        Me.Panel38.TabIndex = 34
        Me.Panel38.Tag = "4胆拖"
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label324.Location = New System.Drawing.Point(7, 8)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(53, 12)
        Me.Label324.TabIndex = 17
        Me.Label324.Text = "4胆拖型"
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label325.Location = New System.Drawing.Point(114, 8)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(11, 12)
        Me.Label325.TabIndex = 32
        Me.Label325.Text = "/"
        '
        'NumericUpDown255
        '
        Me.NumericUpDown255.Location = New System.Drawing.Point(60, 4)
        Me.NumericUpDown255.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown255.Name = "NumericUpDown255"
        Me.NumericUpDown255.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown255.TabIndex = 37
        '
        'NumericUpDown256
        '
        Me.NumericUpDown256.Location = New System.Drawing.Point(125, 4)
        Me.NumericUpDown256.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown256.Name = "NumericUpDown256"
        Me.NumericUpDown256.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown256.TabIndex = 38
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label326.Location = New System.Drawing.Point(181, 8)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(53, 12)
        Me.Label326.TabIndex = 39
        Me.Label326.Text = "双胆拖型"
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label327.Location = New System.Drawing.Point(288, 8)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(11, 12)
        Me.Label327.TabIndex = 40
        Me.Label327.Text = "/"
        '
        'NumericUpDown257
        '
        Me.NumericUpDown257.Location = New System.Drawing.Point(234, 4)
        Me.NumericUpDown257.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown257.Name = "NumericUpDown257"
        Me.NumericUpDown257.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown257.TabIndex = 41
        '
        'NumericUpDown258
        '
        Me.NumericUpDown258.Location = New System.Drawing.Point(299, 4)
        Me.NumericUpDown258.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown258.Name = "NumericUpDown258"
        Me.NumericUpDown258.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown258.TabIndex = 42
        '
        'NumericUpDown259
        '
        Me.NumericUpDown259.Location = New System.Drawing.Point(299, 28)
        Me.NumericUpDown259.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown259.Name = "NumericUpDown259"
        Me.NumericUpDown259.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown259.TabIndex = 56
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label328.Location = New System.Drawing.Point(13, 32)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(47, 12)
        Me.Label328.TabIndex = 49
        Me.Label328.Text = "拖3组合"
        '
        'NumericUpDown260
        '
        Me.NumericUpDown260.Location = New System.Drawing.Point(234, 28)
        Me.NumericUpDown260.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown260.Name = "NumericUpDown260"
        Me.NumericUpDown260.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown260.TabIndex = 55
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label329.Location = New System.Drawing.Point(114, 32)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(11, 12)
        Me.Label329.TabIndex = 50
        Me.Label329.Text = "/"
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label330.Location = New System.Drawing.Point(288, 32)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(11, 12)
        Me.Label330.TabIndex = 54
        Me.Label330.Text = "/"
        '
        'NumericUpDown261
        '
        Me.NumericUpDown261.Location = New System.Drawing.Point(60, 28)
        Me.NumericUpDown261.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown261.Name = "NumericUpDown261"
        Me.NumericUpDown261.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown261.TabIndex = 51
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label331.Location = New System.Drawing.Point(187, 32)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(47, 12)
        Me.Label331.TabIndex = 53
        Me.Label331.Text = "拖2组合"
        '
        'NumericUpDown262
        '
        Me.NumericUpDown262.Location = New System.Drawing.Point(125, 28)
        Me.NumericUpDown262.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown262.Name = "NumericUpDown262"
        Me.NumericUpDown262.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown262.TabIndex = 52
        '
        'Button435
        '
        Me.Button435.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button435.Location = New System.Drawing.Point(291, 233)
        Me.Button435.Name = "Button435"
        Me.Button435.Size = New System.Drawing.Size(65, 36)
        Me.Button435.TabIndex = 95
        Me.Button435.Text = "开启"
        Me.Button435.UseVisualStyleBackColor = True
        '
        'Button195
        '
        Me.Button195.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button195.Location = New System.Drawing.Point(291, 327)
        Me.Button195.Name = "Button195"
        Me.Button195.Size = New System.Drawing.Size(65, 36)
        Me.Button195.TabIndex = 94
        Me.Button195.Text = "清空数组"
        Me.Button195.UseVisualStyleBackColor = True
        '
        'Button173
        '
        Me.Button173.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button173.Location = New System.Drawing.Point(291, 280)
        Me.Button173.Name = "Button173"
        Me.Button173.Size = New System.Drawing.Size(65, 36)
        Me.Button173.TabIndex = 93
        Me.Button173.Text = "完成调式"
        Me.Button173.UseVisualStyleBackColor = True
        '
        'ComboBox48
        '
        Me.ComboBox48.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Items.AddRange(New Object() {"0", "0.02", "0.05", "0.1", "0.15", "0.2", "0.25", "0.3", "0.35", "0.4", "0.45", "0.5", "0.55", "0.6"})
        Me.ComboBox48.Location = New System.Drawing.Point(294, 18)
        Me.ComboBox48.Name = "ComboBox48"
        Me.ComboBox48.Size = New System.Drawing.Size(60, 20)
        Me.ComboBox48.TabIndex = 61
        Me.ComboBox48.Tag = "拖码"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label62.Location = New System.Drawing.Point(277, 22)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(17, 12)
        Me.Label62.TabIndex = 60
        Me.Label62.Text = "元"
        '
        'CheckBox99
        '
        Me.CheckBox99.AutoSize = True
        Me.CheckBox99.Location = New System.Drawing.Point(134, 368)
        Me.CheckBox99.Name = "CheckBox99"
        Me.CheckBox99.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox99.TabIndex = 56
        Me.CheckBox99.Text = "单式"
        Me.CheckBox99.UseVisualStyleBackColor = True
        '
        'CheckBox100
        '
        Me.CheckBox100.AutoSize = True
        Me.CheckBox100.Location = New System.Drawing.Point(182, 368)
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox100.TabIndex = 55
        Me.CheckBox100.Text = "复式"
        Me.CheckBox100.UseVisualStyleBackColor = True
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox60.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox60.Location = New System.Drawing.Point(187, 17)
        Me.TextBox60.Multiline = True
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(65, 21)
        Me.TextBox60.TabIndex = 44
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label91.Location = New System.Drawing.Point(176, 21)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(11, 12)
        Me.Label91.TabIndex = 43
        Me.Label91.Text = "/"
        '
        'TextBox56
        '
        Me.TextBox56.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox56.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(111, 17)
        Me.TextBox56.Multiline = True
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(65, 21)
        Me.TextBox56.TabIndex = 42
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label30.Location = New System.Drawing.Point(100, 21)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(11, 12)
        Me.Label30.TabIndex = 41
        Me.Label30.Text = "/"
        '
        'TextBox59
        '
        Me.TextBox59.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox59.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox59.Location = New System.Drawing.Point(35, 17)
        Me.TextBox59.Multiline = True
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(65, 21)
        Me.TextBox59.TabIndex = 40
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label82.Location = New System.Drawing.Point(6, 21)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(29, 12)
        Me.Label82.TabIndex = 39
        Me.Label82.Text = "拖码"
        '
        'dgv多组段组
        '
        Me.dgv多组段组.AllowUserToAddRows = False
        Me.dgv多组段组.AllowUserToDeleteRows = False
        Me.dgv多组段组.AllowUserToResizeColumns = False
        Me.dgv多组段组.AllowUserToResizeRows = False
        Me.dgv多组段组.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgv多组段组.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle84.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle84.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle84.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle84.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle84.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle84.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组段组.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle84
        Me.dgv多组段组.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组段组.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.Column3, Me.DataGridViewCheckBoxColumn2})
        Me.dgv多组段组.EnableHeadersVisualStyles = False
        Me.dgv多组段组.Location = New System.Drawing.Point(6, 44)
        Me.dgv多组段组.Name = "dgv多组段组"
        Me.dgv多组段组.RowHeadersVisible = False
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle85.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle85.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组段组.RowsDefaultCellStyle = DataGridViewCellStyle85
        Me.dgv多组段组.RowTemplate.Height = 18
        Me.dgv多组段组.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组段组.Size = New System.Drawing.Size(280, 321)
        Me.dgv多组段组.TabIndex = 37
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.FillWeight = 213.0571!
        Me.DataGridViewTextBoxColumn3.HeaderText = "拖码"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column3
        '
        Me.Column3.HeaderText = "元"
        Me.Column3.Name = "Column3"
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 23
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.FillWeight = 11.57919!
        Me.DataGridViewCheckBoxColumn2.HeaderText = "复式"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.Width = 35
        '
        'Button31
        '
        Me.Button31.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button31.Location = New System.Drawing.Point(291, 186)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(65, 36)
        Me.Button31.TabIndex = 12
        Me.Button31.Text = "导入数组"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button32.Location = New System.Drawing.Point(291, 139)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(65, 36)
        Me.Button32.TabIndex = 3
        Me.Button32.Text = "重新设置"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button33.Location = New System.Drawing.Point(291, 92)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(65, 36)
        Me.Button33.TabIndex = 2
        Me.Button33.Text = "追加选球"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button34.Location = New System.Drawing.Point(291, 45)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(65, 36)
        Me.Button34.TabIndex = 1
        Me.Button34.Text = "获取选球"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'gb多组分解式容错
        '
        Me.gb多组分解式容错.Controls.Add(Me.Panel39)
        Me.gb多组分解式容错.Controls.Add(Me.Button436)
        Me.gb多组分解式容错.Controls.Add(Me.Button174)
        Me.gb多组分解式容错.Controls.Add(Me.CheckBox102)
        Me.gb多组分解式容错.Controls.Add(Me.CheckBox103)
        Me.gb多组分解式容错.Controls.Add(Me.TextBox58)
        Me.gb多组分解式容错.Controls.Add(Me.Label32)
        Me.gb多组分解式容错.Controls.Add(Me.dgv多组分解式)
        Me.gb多组分解式容错.Controls.Add(Me.TextBox55)
        Me.gb多组分解式容错.Controls.Add(Me.Label83)
        Me.gb多组分解式容错.Controls.Add(Me.Button14)
        Me.gb多组分解式容错.Controls.Add(Me.Button15)
        Me.gb多组分解式容错.Controls.Add(Me.Button16)
        Me.gb多组分解式容错.Controls.Add(Me.Button17)
        Me.gb多组分解式容错.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.gb多组分解式容错.Location = New System.Drawing.Point(390, 3)
        Me.gb多组分解式容错.Name = "gb多组分解式容错"
        Me.gb多组分解式容错.Size = New System.Drawing.Size(365, 478)
        Me.gb多组分解式容错.TabIndex = 49
        Me.gb多组分解式容错.TabStop = False
        Me.gb多组分解式容错.Text = "多组分解式容错"
        '
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.Panel40)
        Me.Panel39.Controls.Add(Me.Panel41)
        Me.Panel39.Location = New System.Drawing.Point(0, 387)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(360, 88)
        Me.Panel39.TabIndex = 99
        Me.Panel39.Tag = "固定2"
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.NumericUpDown263)
        Me.Panel40.Controls.Add(Me.Label332)
        Me.Panel40.Controls.Add(Me.Label333)
        Me.Panel40.Controls.Add(Me.NumericUpDown264)
        Me.Panel40.Controls.Add(Me.NumericUpDown265)
        Me.Panel40.Controls.Add(Me.NumericUpDown266)
        Me.Panel40.Controls.Add(Me.Label334)
        Me.Panel40.Controls.Add(Me.Label335)
        Me.Panel40.Controls.Add(Me.Label336)
        Me.Panel40.Controls.Add(Me.NumericUpDown267)
        Me.Panel40.Controls.Add(Me.NumericUpDown268)
        Me.Panel40.Controls.Add(Me.Label337)
        Me.Panel40.Controls.Add(Me.Label338)
        Me.Panel40.Controls.Add(Me.Label339)
        Me.Panel40.Controls.Add(Me.NumericUpDown269)
        Me.Panel40.Controls.Add(Me.NumericUpDown270)
        Me.Panel40.Controls.Add(Me.NumericUpDown271)
        Me.Panel40.Controls.Add(Me.Label340)
        Me.Panel40.Controls.Add(Me.NumericUpDown272)
        Me.Panel40.Controls.Add(Me.NumericUpDown273)
        Me.Panel40.Controls.Add(Me.NumericUpDown274)
        Me.Panel40.Controls.Add(Me.Label341)
        Me.Panel40.Controls.Add(Me.Label342)
        Me.Panel40.Controls.Add(Me.Label343)
        Me.Panel40.Location = New System.Drawing.Point(1, 3)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(355, 78)
        Me.Panel40.TabIndex = 35
        Me.Panel40.Tag = "5星"
        '
        'NumericUpDown263
        '
        Me.NumericUpDown263.Location = New System.Drawing.Point(298, 51)
        Me.NumericUpDown263.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown263.Name = "NumericUpDown263"
        Me.NumericUpDown263.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown263.TabIndex = 64
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label332.Location = New System.Drawing.Point(2, 7)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(59, 12)
        Me.Label332.TabIndex = 17
        Me.Label332.Text = "4胆拖型："
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label333.Location = New System.Drawing.Point(115, 7)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(11, 12)
        Me.Label333.TabIndex = 32
        Me.Label333.Text = "/"
        '
        'NumericUpDown264
        '
        Me.NumericUpDown264.Location = New System.Drawing.Point(233, 51)
        Me.NumericUpDown264.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown264.Name = "NumericUpDown264"
        Me.NumericUpDown264.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown264.TabIndex = 63
        '
        'NumericUpDown265
        '
        Me.NumericUpDown265.Location = New System.Drawing.Point(61, 3)
        Me.NumericUpDown265.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown265.Name = "NumericUpDown265"
        Me.NumericUpDown265.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown265.TabIndex = 37
        '
        'NumericUpDown266
        '
        Me.NumericUpDown266.Location = New System.Drawing.Point(126, 3)
        Me.NumericUpDown266.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown266.Name = "NumericUpDown266"
        Me.NumericUpDown266.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown266.TabIndex = 38
        '
        'Label334
        '
        Me.Label334.AutoSize = True
    End Sub
End Class
