Partial Class Form1
    Inherits System.Windows.Forms.Form

    ' Controls created in InitializeComponent whose declarations were missing.

    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents RadioButton91 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton92 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton95 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton96 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton97 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton98 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton99 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton100 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton105 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton106 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton107 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton108 As System.Windows.Forms.RadioButton
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox61 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown68 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown69 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents 保存配置文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents gb多组胆码容错 As System.Windows.Forms.GroupBox

    ' Property blocks missing between the neighbouring parts, rebuilt from their twin blocks.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim DataGridViewCellStyle181 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle182 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle183 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle184 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label274.Size = New System.Drawing.Size(11, 12)
        Me.Label274.TabIndex = 54
        Me.Label274.Text = "："
        Me.NumericUpDown205.Location = New System.Drawing.Point(60, 28)
        Me.NumericUpDown205.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown205.Name = "NumericUpDown205"
        Me.NumericUpDown205.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown205.TabIndex = 51
        Me.Label275.AutoSize = True
        Me.Label275.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label275.Location = New System.Drawing.Point(187, 32)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(47, 12)
        Me.Label275.TabIndex = 53
        Me.Label275.Text = "时时彩："
        Me.NumericUpDown206.Location = New System.Drawing.Point(125, 28)
        Me.NumericUpDown206.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown206.Name = "NumericUpDown206"
        Me.NumericUpDown206.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown206.TabIndex = 52
        Me.Button429.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button429.Location = New System.Drawing.Point(297, 235)
        Me.Button429.Name = "Button429"
        Me.Button429.Size = New System.Drawing.Size(65, 36)
        Me.Button429.TabIndex = 95
        Me.Button429.Text = "截短"
        Me.Button429.UseVisualStyleBackColor = True
        Me.Button190.Location = New System.Drawing.Point(297, 321)
        Me.Button190.Name = "Button190"
        Me.Button190.Size = New System.Drawing.Size(65, 36)
        Me.Button190.TabIndex = 94
        Me.Button190.Text = "全部"
        Me.Button190.UseVisualStyleBackColor = True
        Me.Button167.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button167.Location = New System.Drawing.Point(297, 278)
        Me.Button167.Name = "Button167"
        Me.Button167.Size = New System.Drawing.Size(65, 36)
        Me.Button167.TabIndex = 93
        Me.Button167.Text = "截长"
        Me.Button167.UseVisualStyleBackColor = True
        Me.CheckBox94.AutoSize = True
        Me.CheckBox94.Location = New System.Drawing.Point(110, 365)
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox94.TabIndex = 48
        Me.CheckBox94.Text = "新功"
        Me.CheckBox94.UseVisualStyleBackColor = True
        Me.CheckBox95.AutoSize = True
        Me.CheckBox95.Location = New System.Drawing.Point(158, 365)
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox95.TabIndex = 47
        Me.CheckBox95.Text = "旧功"
        Me.CheckBox95.UseVisualStyleBackColor = True
        Me.ComboBox38.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Items.AddRange(New Object() {
            StringResources.StringTable.GetString(2636), StringResources.StringTable.GetString(2642), StringResources.StringTable.GetString(2648), StringResources.StringTable.GetString(2654), StringResources.StringTable.GetString(4414),
            StringResources.StringTable.GetString(4420), StringResources.StringTable.GetString(4426), StringResources.StringTable.GetString(4432), StringResources.StringTable.GetString(4438), StringResources.StringTable.GetString(4444),
            StringResources.StringTable.GetString(2660), StringResources.StringTable.GetString(2668), StringResources.StringTable.GetString(2676), StringResources.StringTable.GetString(17364), StringResources.StringTable.GetString(17372),
            StringResources.StringTable.GetString(17380), StringResources.StringTable.GetString(22098), StringResources.StringTable.GetString(22106), StringResources.StringTable.GetString(22114), StringResources.StringTable.GetString(2684),
            StringResources.StringTable.GetString(2692), StringResources.StringTable.GetString(4466), StringResources.StringTable.GetString(4474), StringResources.StringTable.GetString(4482), StringResources.StringTable.GetString(4490),
            StringResources.StringTable.GetString(4498), StringResources.StringTable.GetString(4506), StringResources.StringTable.GetString(2700), StringResources.StringTable.GetString(4538), StringResources.StringTable.GetString(4546),
            StringResources.StringTable.GetString(4554), StringResources.StringTable.GetString(4562), StringResources.StringTable.GetString(4570), StringResources.StringTable.GetString(4578), StringResources.StringTable.GetString(4618),
            StringResources.StringTable.GetString(4626), StringResources.StringTable.GetString(4634), StringResources.StringTable.GetString(4642), StringResources.StringTable.GetString(4650), StringResources.StringTable.GetString(4658),
            StringResources.StringTable.GetString(4706), StringResources.StringTable.GetString(4714), StringResources.StringTable.GetString(4722), StringResources.StringTable.GetString(4730), StringResources.StringTable.GetString(4738),
            StringResources.StringTable.GetString(4794), StringResources.StringTable.GetString(4802), StringResources.StringTable.GetString(4810), StringResources.StringTable.GetString(4818), StringResources.StringTable.GetString(4882),
            StringResources.StringTable.GetString(4890), StringResources.StringTable.GetString(4898), StringResources.StringTable.GetString(4970), StringResources.StringTable.GetString(4978), StringResources.StringTable.GetString(5058),
            StringResources.StringTable.GetString(2708), StringResources.StringTable.GetString(2718), StringResources.StringTable.GetString(17388), StringResources.StringTable.GetString(17398), StringResources.StringTable.GetString(17408),
            StringResources.StringTable.GetString(22122), StringResources.StringTable.GetString(22132), StringResources.StringTable.GetString(22142), StringResources.StringTable.GetString(2728), StringResources.StringTable.GetString(17418),
            StringResources.StringTable.GetString(17428), StringResources.StringTable.GetString(17438), StringResources.StringTable.GetString(22152), StringResources.StringTable.GetString(22162), StringResources.StringTable.GetString(22172),
            StringResources.StringTable.GetString(17448), StringResources.StringTable.GetString(17458), StringResources.StringTable.GetString(17468), StringResources.StringTable.GetString(22182), StringResources.StringTable.GetString(22192),
            StringResources.StringTable.GetString(22202), StringResources.StringTable.GetString(17478), StringResources.StringTable.GetString(17488), StringResources.StringTable.GetString(22212), StringResources.StringTable.GetString(22222),
            StringResources.StringTable.GetString(22232), StringResources.StringTable.GetString(17498), StringResources.StringTable.GetString(22242), StringResources.StringTable.GetString(22252), StringResources.StringTable.GetString(22262),
            StringResources.StringTable.GetString(22272), StringResources.StringTable.GetString(22282), StringResources.StringTable.GetString(22292), StringResources.StringTable.GetString(22302), StringResources.StringTable.GetString(22312),
            StringResources.StringTable.GetString(22322), StringResources.StringTable.GetString(2738), StringResources.StringTable.GetString(17508), StringResources.StringTable.GetString(17518), StringResources.StringTable.GetString(17528),
            StringResources.StringTable.GetString(22332), StringResources.StringTable.GetString(22342), StringResources.StringTable.GetString(22352), StringResources.StringTable.GetString(17538), StringResources.StringTable.GetString(17548),
            StringResources.StringTable.GetString(17558), StringResources.StringTable.GetString(22362), StringResources.StringTable.GetString(22372), StringResources.StringTable.GetString(22382), StringResources.StringTable.GetString(17568),
            StringResources.StringTable.GetString(17578), StringResources.StringTable.GetString(22392), StringResources.StringTable.GetString(22402), StringResources.StringTable.GetString(22412), StringResources.StringTable.GetString(17588),
            StringResources.StringTable.GetString(22422), StringResources.StringTable.GetString(22432), StringResources.StringTable.GetString(22442), StringResources.StringTable.GetString(22452), StringResources.StringTable.GetString(22462),
            StringResources.StringTable.GetString(22472), StringResources.StringTable.GetString(22482), StringResources.StringTable.GetString(22492), StringResources.StringTable.GetString(22502), StringResources.StringTable.GetString(17598),
            StringResources.StringTable.GetString(17608), StringResources.StringTable.GetString(17618), StringResources.StringTable.GetString(22512), StringResources.StringTable.GetString(22522), StringResources.StringTable.GetString(22532),
            StringResources.StringTable.GetString(17628), StringResources.StringTable.GetString(17638), StringResources.StringTable.GetString(22542), StringResources.StringTable.GetString(22552), StringResources.StringTable.GetString(22562),
            StringResources.StringTable.GetString(17648), StringResources.StringTable.GetString(22572), StringResources.StringTable.GetString(22582), StringResources.StringTable.GetString(22592), StringResources.StringTable.GetString(22602),
            StringResources.StringTable.GetString(22612), StringResources.StringTable.GetString(22622), StringResources.StringTable.GetString(22632), StringResources.StringTable.GetString(22642), StringResources.StringTable.GetString(22652),
            StringResources.StringTable.GetString(17658), StringResources.StringTable.GetString(17668), StringResources.StringTable.GetString(22662), StringResources.StringTable.GetString(22672), StringResources.StringTable.GetString(22682),
            StringResources.StringTable.GetString(17678), StringResources.StringTable.GetString(22692), StringResources.StringTable.GetString(22702), StringResources.StringTable.GetString(22712), StringResources.StringTable.GetString(22722),
            StringResources.StringTable.GetString(22732), StringResources.StringTable.GetString(22742), StringResources.StringTable.GetString(22752), StringResources.StringTable.GetString(22762), StringResources.StringTable.GetString(22772),
            StringResources.StringTable.GetString(17688), StringResources.StringTable.GetString(22782), StringResources.StringTable.GetString(22792), StringResources.StringTable.GetString(22802), StringResources.StringTable.GetString(22812),
            StringResources.StringTable.GetString(22822), StringResources.StringTable.GetString(22832), StringResources.StringTable.GetString(22842), StringResources.StringTable.GetString(22852), StringResources.StringTable.GetString(22862),
            StringResources.StringTable.GetString(22872), StringResources.StringTable.GetString(22882), StringResources.StringTable.GetString(22892), StringResources.StringTable.GetString(22902), StringResources.StringTable.GetString(22912),
            StringResources.StringTable.GetString(22922), StringResources.StringTable.GetString(22932), StringResources.StringTable.GetString(22942), StringResources.StringTable.GetString(22952), StringResources.StringTable.GetString(22962),
            StringResources.StringTable.GetString(17698), StringResources.StringTable.GetString(17710), StringResources.StringTable.GetString(17722), StringResources.StringTable.GetString(17734), StringResources.StringTable.GetString(22972),
            StringResources.StringTable.GetString(22984), StringResources.StringTable.GetString(22996), StringResources.StringTable.GetString(17746), StringResources.StringTable.GetString(17758), StringResources.StringTable.GetString(17770),
            StringResources.StringTable.GetString(23008), StringResources.StringTable.GetString(23020), StringResources.StringTable.GetString(23032), StringResources.StringTable.GetString(17782), StringResources.StringTable.GetString(17794),
            StringResources.StringTable.GetString(23044), StringResources.StringTable.GetString(23056), StringResources.StringTable.GetString(23068), StringResources.StringTable.GetString(17806), StringResources.StringTable.GetString(23080),
            StringResources.StringTable.GetString(23092), StringResources.StringTable.GetString(23104), StringResources.StringTable.GetString(23116), StringResources.StringTable.GetString(23128), StringResources.StringTable.GetString(23140),
            StringResources.StringTable.GetString(23152), StringResources.StringTable.GetString(23164), StringResources.StringTable.GetString(23176), StringResources.StringTable.GetString(17818), StringResources.StringTable.GetString(17830),
            StringResources.StringTable.GetString(17842), StringResources.StringTable.GetString(23188), StringResources.StringTable.GetString(23200), StringResources.StringTable.GetString(23212), StringResources.StringTable.GetString(17854),
            StringResources.StringTable.GetString(17866), StringResources.StringTable.GetString(23224), StringResources.StringTable.GetString(23236), StringResources.StringTable.GetString(23248), StringResources.StringTable.GetString(17878),
            StringResources.StringTable.GetString(23260), StringResources.StringTable.GetString(23272), StringResources.StringTable.GetString(23284), StringResources.StringTable.GetString(23296), StringResources.StringTable.GetString(23308),
            StringResources.StringTable.GetString(23320), StringResources.StringTable.GetString(23332), StringResources.StringTable.GetString(23344), StringResources.StringTable.GetString(23356), StringResources.StringTable.GetString(17890),
            StringResources.StringTable.GetString(17902), StringResources.StringTable.GetString(23368), StringResources.StringTable.GetString(23380), StringResources.StringTable.GetString(23392), StringResources.StringTable.GetString(17914),
            StringResources.StringTable.GetString(23404), StringResources.StringTable.GetString(23416), StringResources.StringTable.GetString(23428), StringResources.StringTable.GetString(23440), StringResources.StringTable.GetString(23452),
            StringResources.StringTable.GetString(23464), StringResources.StringTable.GetString(23476), StringResources.StringTable.GetString(23488), StringResources.StringTable.GetString(23500), StringResources.StringTable.GetString(17926),
            StringResources.StringTable.GetString(23512), StringResources.StringTable.GetString(23524), StringResources.StringTable.GetString(23536), StringResources.StringTable.GetString(23548), StringResources.StringTable.GetString(23560),
            StringResources.StringTable.GetString(23572), StringResources.StringTable.GetString(23584), StringResources.StringTable.GetString(23596), StringResources.StringTable.GetString(23608), StringResources.StringTable.GetString(23620),
            StringResources.StringTable.GetString(23632), StringResources.StringTable.GetString(23644), StringResources.StringTable.GetString(23656), StringResources.StringTable.GetString(23668), StringResources.StringTable.GetString(23680),
            StringResources.StringTable.GetString(23692), StringResources.StringTable.GetString(23704), StringResources.StringTable.GetString(23716), StringResources.StringTable.GetString(23728), StringResources.StringTable.GetString(17938),
            StringResources.StringTable.GetString(17950), StringResources.StringTable.GetString(17962), StringResources.StringTable.GetString(23740), StringResources.StringTable.GetString(23752), StringResources.StringTable.GetString(23764),
            StringResources.StringTable.GetString(17974), StringResources.StringTable.GetString(17986), StringResources.StringTable.GetString(23776), StringResources.StringTable.GetString(23788), StringResources.StringTable.GetString(23800),
            StringResources.StringTable.GetString(17998), StringResources.StringTable.GetString(23812), StringResources.StringTable.GetString(23824), StringResources.StringTable.GetString(23836), StringResources.StringTable.GetString(23848),
            StringResources.StringTable.GetString(23860), StringResources.StringTable.GetString(23872), StringResources.StringTable.GetString(23884), StringResources.StringTable.GetString(23896), StringResources.StringTable.GetString(23908),
            StringResources.StringTable.GetString(18010), StringResources.StringTable.GetString(18022), StringResources.StringTable.GetString(23920), StringResources.StringTable.GetString(23932), StringResources.StringTable.GetString(23944),
            StringResources.StringTable.GetString(18034), StringResources.StringTable.GetString(23956), StringResources.StringTable.GetString(23968), StringResources.StringTable.GetString(23980), StringResources.StringTable.GetString(23992),
            StringResources.StringTable.GetString(24004), StringResources.StringTable.GetString(24016), StringResources.StringTable.GetString(24028), StringResources.StringTable.GetString(24040), StringResources.StringTable.GetString(24052),
            StringResources.StringTable.GetString(18046), StringResources.StringTable.GetString(24064), StringResources.StringTable.GetString(24076), StringResources.StringTable.GetString(24088), StringResources.StringTable.GetString(24100),
            StringResources.StringTable.GetString(24112), StringResources.StringTable.GetString(24124), StringResources.StringTable.GetString(24136), StringResources.StringTable.GetString(24148), StringResources.StringTable.GetString(24160),
            StringResources.StringTable.GetString(24172), StringResources.StringTable.GetString(24184), StringResources.StringTable.GetString(24196), StringResources.StringTable.GetString(24208), StringResources.StringTable.GetString(24220),
            StringResources.StringTable.GetString(24232), StringResources.StringTable.GetString(24244), StringResources.StringTable.GetString(24256), StringResources.StringTable.GetString(24268), StringResources.StringTable.GetString(24280),
            StringResources.StringTable.GetString(18058), StringResources.StringTable.GetString(18070), StringResources.StringTable.GetString(24292), StringResources.StringTable.GetString(24304), StringResources.StringTable.GetString(24316),
            StringResources.StringTable.GetString(18082), StringResources.StringTable.GetString(24328), StringResources.StringTable.GetString(24340), StringResources.StringTable.GetString(24352), StringResources.StringTable.GetString(24364),
            StringResources.StringTable.GetString(24376), StringResources.StringTable.GetString(24388), StringResources.StringTable.GetString(24400), StringResources.StringTable.GetString(24412), StringResources.StringTable.GetString(24424),
            StringResources.StringTable.GetString(18094), StringResources.StringTable.GetString(24436), StringResources.StringTable.GetString(24448), StringResources.StringTable.GetString(24460), StringResources.StringTable.GetString(24472),
            StringResources.StringTable.GetString(24484), StringResources.StringTable.GetString(24496), StringResources.StringTable.GetString(24508), StringResources.StringTable.GetString(24520), StringResources.StringTable.GetString(24532),
            StringResources.StringTable.GetString(24544), StringResources.StringTable.GetString(24556), StringResources.StringTable.GetString(24568), StringResources.StringTable.GetString(24580), StringResources.StringTable.GetString(24592),
            StringResources.StringTable.GetString(24604), StringResources.StringTable.GetString(24616), StringResources.StringTable.GetString(24628), StringResources.StringTable.GetString(24640), StringResources.StringTable.GetString(24652),
            StringResources.StringTable.GetString(18106), StringResources.StringTable.GetString(24664), StringResources.StringTable.GetString(24676), StringResources.StringTable.GetString(24688), StringResources.StringTable.GetString(24700),
            StringResources.StringTable.GetString(24712), StringResources.StringTable.GetString(24724), StringResources.StringTable.GetString(24736), StringResources.StringTable.GetString(24748), StringResources.StringTable.GetString(24760),
            StringResources.StringTable.GetString(24772), StringResources.StringTable.GetString(24784), StringResources.StringTable.GetString(24796), StringResources.StringTable.GetString(24808), StringResources.StringTable.GetString(24820),
            StringResources.StringTable.GetString(24832), StringResources.StringTable.GetString(24844), StringResources.StringTable.GetString(24856), StringResources.StringTable.GetString(24868), StringResources.StringTable.GetString(24880),
            StringResources.StringTable.GetString(24892), StringResources.StringTable.GetString(24904), StringResources.StringTable.GetString(24916), StringResources.StringTable.GetString(24928), StringResources.StringTable.GetString(24940),
            StringResources.StringTable.GetString(24952), StringResources.StringTable.GetString(24964), StringResources.StringTable.GetString(24976), StringResources.StringTable.GetString(24988), StringResources.StringTable.GetString(25000),
            StringResources.StringTable.GetString(25012), StringResources.StringTable.GetString(25024), StringResources.StringTable.GetString(25036), StringResources.StringTable.GetString(25048), StringResources.StringTable.GetString(25060),
            StringResources.StringTable.GetString(18118), StringResources.StringTable.GetString(18132), StringResources.StringTable.GetString(18146), StringResources.StringTable.GetString(25072), StringResources.StringTable.GetString(25086),
            StringResources.StringTable.GetString(25100), StringResources.StringTable.GetString(18160), StringResources.StringTable.GetString(18174), StringResources.StringTable.GetString(25114), StringResources.StringTable.GetString(25128),
            StringResources.StringTable.GetString(25142), StringResources.StringTable.GetString(18188), StringResources.StringTable.GetString(25156), StringResources.StringTable.GetString(25170), StringResources.StringTable.GetString(25184),
            StringResources.StringTable.GetString(25198), StringResources.StringTable.GetString(25212), StringResources.StringTable.GetString(25226), StringResources.StringTable.GetString(25240), StringResources.StringTable.GetString(25254),
            StringResources.StringTable.GetString(25268), StringResources.StringTable.GetString(18202), StringResources.StringTable.GetString(18216), StringResources.StringTable.GetString(25282), StringResources.StringTable.GetString(25296),
            StringResources.StringTable.GetString(25310), StringResources.StringTable.GetString(18230), StringResources.StringTable.GetString(25324), StringResources.StringTable.GetString(25338), StringResources.StringTable.GetString(25352),
            StringResources.StringTable.GetString(25366), StringResources.StringTable.GetString(25380), StringResources.StringTable.GetString(25394), StringResources.StringTable.GetString(25408), StringResources.StringTable.GetString(25422),
            StringResources.StringTable.GetString(25436), StringResources.StringTable.GetString(18244), StringResources.StringTable.GetString(25450), StringResources.StringTable.GetString(25464), StringResources.StringTable.GetString(25478),
            StringResources.StringTable.GetString(25492), StringResources.StringTable.GetString(25506), StringResources.StringTable.GetString(25520), StringResources.StringTable.GetString(25534), StringResources.StringTable.GetString(25548),
            StringResources.StringTable.GetString(25562), StringResources.StringTable.GetString(25576), StringResources.StringTable.GetString(25590), StringResources.StringTable.GetString(25604), StringResources.StringTable.GetString(25618),
            StringResources.StringTable.GetString(25632), StringResources.StringTable.GetString(25646), StringResources.StringTable.GetString(25660), StringResources.StringTable.GetString(25674), StringResources.StringTable.GetString(25688),
            StringResources.StringTable.GetString(25702), StringResources.StringTable.GetString(18258), StringResources.StringTable.GetString(18272), StringResources.StringTable.GetString(25716), StringResources.StringTable.GetString(25730),
            StringResources.StringTable.GetString(25744), StringResources.StringTable.GetString(18286), StringResources.StringTable.GetString(25758), StringResources.StringTable.GetString(25772), StringResources.StringTable.GetString(25786),
            StringResources.StringTable.GetString(25800), StringResources.StringTable.GetString(25814), StringResources.StringTable.GetString(25828), StringResources.StringTable.GetString(25842), StringResources.StringTable.GetString(25856),
            StringResources.StringTable.GetString(25870), StringResources.StringTable.GetString(18300), StringResources.StringTable.GetString(25884), StringResources.StringTable.GetString(25898), StringResources.StringTable.GetString(25912),
            StringResources.StringTable.GetString(25926), StringResources.StringTable.GetString(25940), StringResources.StringTable.GetString(25954), StringResources.StringTable.GetString(25968), StringResources.StringTable.GetString(25982),
            StringResources.StringTable.GetString(25996), StringResources.StringTable.GetString(26010), StringResources.StringTable.GetString(26024), StringResources.StringTable.GetString(26038), StringResources.StringTable.GetString(26052),
            StringResources.StringTable.GetString(26066), StringResources.StringTable.GetString(26080), StringResources.StringTable.GetString(26094), StringResources.StringTable.GetString(26108), StringResources.StringTable.GetString(26122),
            StringResources.StringTable.GetString(26136), StringResources.StringTable.GetString(18314), StringResources.StringTable.GetString(26150), StringResources.StringTable.GetString(26164), StringResources.StringTable.GetString(26178),
            StringResources.StringTable.GetString(26192), StringResources.StringTable.GetString(26206), StringResources.StringTable.GetString(26220), StringResources.StringTable.GetString(26234), StringResources.StringTable.GetString(26248),
            StringResources.StringTable.GetString(26262), StringResources.StringTable.GetString(26276), StringResources.StringTable.GetString(26290), StringResources.StringTable.GetString(26304), StringResources.StringTable.GetString(26318),
            StringResources.StringTable.GetString(26332), StringResources.StringTable.GetString(26346), StringResources.StringTable.GetString(26360), StringResources.StringTable.GetString(26374), StringResources.StringTable.GetString(26388),
            StringResources.StringTable.GetString(26402), StringResources.StringTable.GetString(26416), StringResources.StringTable.GetString(26430), StringResources.StringTable.GetString(26444), StringResources.StringTable.GetString(26458),
            StringResources.StringTable.GetString(26472), StringResources.StringTable.GetString(26486), StringResources.StringTable.GetString(26500), StringResources.StringTable.GetString(26514), StringResources.StringTable.GetString(26528),
            StringResources.StringTable.GetString(26542), StringResources.StringTable.GetString(26556), StringResources.StringTable.GetString(26570), StringResources.StringTable.GetString(26584), StringResources.StringTable.GetString(26598),
            StringResources.StringTable.GetString(26612), StringResources.StringTable.GetString(18328), StringResources.StringTable.GetString(18342), StringResources.StringTable.GetString(26626), StringResources.StringTable.GetString(26640),
            StringResources.StringTable.GetString(26654), StringResources.StringTable.GetString(18356), StringResources.StringTable.GetString(26668), StringResources.StringTable.GetString(26682), StringResources.StringTable.GetString(26696),
            StringResources.StringTable.GetString(26710), StringResources.StringTable.GetString(26724), StringResources.StringTable.GetString(26738), StringResources.StringTable.GetString(26752), StringResources.StringTable.GetString(26766),
            StringResources.StringTable.GetString(26780), StringResources.StringTable.GetString(18370), StringResources.StringTable.GetString(26794), StringResources.StringTable.GetString(26808), StringResources.StringTable.GetString(26822),
            StringResources.StringTable.GetString(26836), StringResources.StringTable.GetString(26850), StringResources.StringTable.GetString(26864), StringResources.StringTable.GetString(26878), StringResources.StringTable.GetString(26892),
            StringResources.StringTable.GetString(26906), StringResources.StringTable.GetString(26920), StringResources.StringTable.GetString(26934), StringResources.StringTable.GetString(26948), StringResources.StringTable.GetString(26962),
            StringResources.StringTable.GetString(26976), StringResources.StringTable.GetString(26990), StringResources.StringTable.GetString(27004), StringResources.StringTable.GetString(27018), StringResources.StringTable.GetString(27032),
            StringResources.StringTable.GetString(27046), StringResources.StringTable.GetString(18384), StringResources.StringTable.GetString(27060), StringResources.StringTable.GetString(27074), StringResources.StringTable.GetString(27088),
            StringResources.StringTable.GetString(27102), StringResources.StringTable.GetString(27116), StringResources.StringTable.GetString(27130), StringResources.StringTable.GetString(27144), StringResources.StringTable.GetString(27158),
            StringResources.StringTable.GetString(27172), StringResources.StringTable.GetString(27186), StringResources.StringTable.GetString(27200), StringResources.StringTable.GetString(27214), StringResources.StringTable.GetString(27228),
            StringResources.StringTable.GetString(27242), StringResources.StringTable.GetString(27256), StringResources.StringTable.GetString(27270), StringResources.StringTable.GetString(27284), StringResources.StringTable.GetString(27298),
            StringResources.StringTable.GetString(27312), StringResources.StringTable.GetString(27326), StringResources.StringTable.GetString(27340), StringResources.StringTable.GetString(27354), StringResources.StringTable.GetString(27368),
            StringResources.StringTable.GetString(27382), StringResources.StringTable.GetString(27396), StringResources.StringTable.GetString(27410), StringResources.StringTable.GetString(27424), StringResources.StringTable.GetString(27438),
            StringResources.StringTable.GetString(27452), StringResources.StringTable.GetString(27466), StringResources.StringTable.GetString(27480), StringResources.StringTable.GetString(27494), StringResources.StringTable.GetString(27508),
            StringResources.StringTable.GetString(27522), StringResources.StringTable.GetString(18398), StringResources.StringTable.GetString(27536), StringResources.StringTable.GetString(27550), StringResources.StringTable.GetString(27564),
            StringResources.StringTable.GetString(27578), StringResources.StringTable.GetString(27592), StringResources.StringTable.GetString(27606), StringResources.StringTable.GetString(27620), StringResources.StringTable.GetString(27634),
            StringResources.StringTable.GetString(27648), StringResources.StringTable.GetString(27662), StringResources.StringTable.GetString(27676), StringResources.StringTable.GetString(27690), StringResources.StringTable.GetString(27704),
            StringResources.StringTable.GetString(27718), StringResources.StringTable.GetString(27732), StringResources.StringTable.GetString(27746), StringResources.StringTable.GetString(27760), StringResources.StringTable.GetString(27774),
            StringResources.StringTable.GetString(27788), StringResources.StringTable.GetString(27802), StringResources.StringTable.GetString(27816), StringResources.StringTable.GetString(27830), StringResources.StringTable.GetString(27844),
            StringResources.StringTable.GetString(27858), StringResources.StringTable.GetString(27872), StringResources.StringTable.GetString(27886), StringResources.StringTable.GetString(27900), StringResources.StringTable.GetString(27914),
            StringResources.StringTable.GetString(27928), StringResources.StringTable.GetString(27942), StringResources.StringTable.GetString(27956), StringResources.StringTable.GetString(27970), StringResources.StringTable.GetString(27984),
            StringResources.StringTable.GetString(27998), StringResources.StringTable.GetString(28012), StringResources.StringTable.GetString(28026), StringResources.StringTable.GetString(28040), StringResources.StringTable.GetString(28054),
            StringResources.StringTable.GetString(28068), StringResources.StringTable.GetString(28082), StringResources.StringTable.GetString(28096), StringResources.StringTable.GetString(28110), StringResources.StringTable.GetString(28124),
            StringResources.StringTable.GetString(28138), StringResources.StringTable.GetString(28152), StringResources.StringTable.GetString(28166), StringResources.StringTable.GetString(28180), StringResources.StringTable.GetString(28194),
            StringResources.StringTable.GetString(28208), StringResources.StringTable.GetString(28222), StringResources.StringTable.GetString(28236), StringResources.StringTable.GetString(28250), StringResources.StringTable.GetString(28264),
            StringResources.StringTable.GetString(28278), StringResources.StringTable.GetString(28292), StringResources.StringTable.GetString(18412), StringResources.StringTable.GetString(18428), StringResources.StringTable.GetString(28306),
            StringResources.StringTable.GetString(28322), StringResources.StringTable.GetString(28338), StringResources.StringTable.GetString(18444), StringResources.StringTable.GetString(28354), StringResources.StringTable.GetString(28370),
            StringResources.StringTable.GetString(28386), StringResources.StringTable.GetString(28402), StringResources.StringTable.GetString(28418), StringResources.StringTable.GetString(28434), StringResources.StringTable.GetString(28450),
            StringResources.StringTable.GetString(28466), StringResources.StringTable.GetString(28482), StringResources.StringTable.GetString(18460), StringResources.StringTable.GetString(28498), StringResources.StringTable.GetString(28514),
            StringResources.StringTable.GetString(28530), StringResources.StringTable.GetString(28546), StringResources.StringTable.GetString(28562), StringResources.StringTable.GetString(28578), StringResources.StringTable.GetString(28594),
            StringResources.StringTable.GetString(28610), StringResources.StringTable.GetString(28626), StringResources.StringTable.GetString(28642), StringResources.StringTable.GetString(28658), StringResources.StringTable.GetString(28674),
            StringResources.StringTable.GetString(28690), StringResources.StringTable.GetString(28706), StringResources.StringTable.GetString(28722), StringResources.StringTable.GetString(28738), StringResources.StringTable.GetString(28754),
            StringResources.StringTable.GetString(28770), StringResources.StringTable.GetString(28786), StringResources.StringTable.GetString(18476), StringResources.StringTable.GetString(28802), StringResources.StringTable.GetString(28818),
            StringResources.StringTable.GetString(28834), StringResources.StringTable.GetString(28850), StringResources.StringTable.GetString(28866), StringResources.StringTable.GetString(28882), StringResources.StringTable.GetString(28898),
            StringResources.StringTable.GetString(28914), StringResources.StringTable.GetString(28930), StringResources.StringTable.GetString(28946), StringResources.StringTable.GetString(28962), StringResources.StringTable.GetString(28978),
            StringResources.StringTable.GetString(28994), StringResources.StringTable.GetString(29010), StringResources.StringTable.GetString(29026), StringResources.StringTable.GetString(29042), StringResources.StringTable.GetString(29058),
            StringResources.StringTable.GetString(29074), StringResources.StringTable.GetString(29090), StringResources.StringTable.GetString(29106), StringResources.StringTable.GetString(29122), StringResources.StringTable.GetString(29138),
            StringResources.StringTable.GetString(29154), StringResources.StringTable.GetString(29170), StringResources.StringTable.GetString(29186), StringResources.StringTable.GetString(29202), StringResources.StringTable.GetString(29218),
            StringResources.StringTable.GetString(29234), StringResources.StringTable.GetString(29250), StringResources.StringTable.GetString(29266), StringResources.StringTable.GetString(29282), StringResources.StringTable.GetString(29298),
            StringResources.StringTable.GetString(29314), StringResources.StringTable.GetString(29330), StringResources.StringTable.GetString(18492), StringResources.StringTable.GetString(29346), StringResources.StringTable.GetString(29362),
            StringResources.StringTable.GetString(29378), StringResources.StringTable.GetString(29394), StringResources.StringTable.GetString(29410), StringResources.StringTable.GetString(29426), StringResources.StringTable.GetString(29442),
            StringResources.StringTable.GetString(29458), StringResources.StringTable.GetString(29474), StringResources.StringTable.GetString(29490), StringResources.StringTable.GetString(29506), StringResources.StringTable.GetString(29522),
            StringResources.StringTable.GetString(29538), StringResources.StringTable.GetString(29554), StringResources.StringTable.GetString(29570), StringResources.StringTable.GetString(29586), StringResources.StringTable.GetString(29602),
            StringResources.StringTable.GetString(29618), StringResources.StringTable.GetString(29634), StringResources.StringTable.GetString(29650), StringResources.StringTable.GetString(29666), StringResources.StringTable.GetString(29682),
            StringResources.StringTable.GetString(29698), StringResources.StringTable.GetString(29714), StringResources.StringTable.GetString(29730), StringResources.StringTable.GetString(29746), StringResources.StringTable.GetString(29762),
            StringResources.StringTable.GetString(29778), StringResources.StringTable.GetString(29794), StringResources.StringTable.GetString(29810), StringResources.StringTable.GetString(29826), StringResources.StringTable.GetString(29842),
            StringResources.StringTable.GetString(29858), StringResources.StringTable.GetString(29874), StringResources.StringTable.GetString(29890), StringResources.StringTable.GetString(29906), StringResources.StringTable.GetString(29922),
            StringResources.StringTable.GetString(29938), StringResources.StringTable.GetString(29954), StringResources.StringTable.GetString(29970), StringResources.StringTable.GetString(29986), StringResources.StringTable.GetString(30002),
            StringResources.StringTable.GetString(30018), StringResources.StringTable.GetString(30034), StringResources.StringTable.GetString(30050), StringResources.StringTable.GetString(30066), StringResources.StringTable.GetString(30082),
            StringResources.StringTable.GetString(30098), StringResources.StringTable.GetString(30114), StringResources.StringTable.GetString(30130), StringResources.StringTable.GetString(30146), StringResources.StringTable.GetString(30162),
            StringResources.StringTable.GetString(30178), StringResources.StringTable.GetString(30194), StringResources.StringTable.GetString(30210), StringResources.StringTable.GetString(18508), StringResources.StringTable.GetString(30226),
            StringResources.StringTable.GetString(30242), StringResources.StringTable.GetString(30258), StringResources.StringTable.GetString(30274), StringResources.StringTable.GetString(30290), StringResources.StringTable.GetString(30306),
            StringResources.StringTable.GetString(30322), StringResources.StringTable.GetString(30338), StringResources.StringTable.GetString(30354), StringResources.StringTable.GetString(30370), StringResources.StringTable.GetString(30386),
            StringResources.StringTable.GetString(30402), StringResources.StringTable.GetString(30418), StringResources.StringTable.GetString(30434), StringResources.StringTable.GetString(30450), StringResources.StringTable.GetString(30466),
            StringResources.StringTable.GetString(30482), StringResources.StringTable.GetString(30498), StringResources.StringTable.GetString(30514), StringResources.StringTable.GetString(30530), StringResources.StringTable.GetString(30546),
            StringResources.StringTable.GetString(30562), StringResources.StringTable.GetString(30578), StringResources.StringTable.GetString(30594), StringResources.StringTable.GetString(30610), StringResources.StringTable.GetString(30626),
            StringResources.StringTable.GetString(30642), StringResources.StringTable.GetString(30658), StringResources.StringTable.GetString(30674), StringResources.StringTable.GetString(30690), StringResources.StringTable.GetString(30706),
            StringResources.StringTable.GetString(30722), StringResources.StringTable.GetString(30738), StringResources.StringTable.GetString(30754), StringResources.StringTable.GetString(30770), StringResources.StringTable.GetString(30786),
            StringResources.StringTable.GetString(30802), StringResources.StringTable.GetString(30818), StringResources.StringTable.GetString(30834), StringResources.StringTable.GetString(30850), StringResources.StringTable.GetString(30866),
            StringResources.StringTable.GetString(30882), StringResources.StringTable.GetString(30898), StringResources.StringTable.GetString(30914), StringResources.StringTable.GetString(30930), StringResources.StringTable.GetString(30946),
            StringResources.StringTable.GetString(30962), StringResources.StringTable.GetString(30978), StringResources.StringTable.GetString(30994), StringResources.StringTable.GetString(31010), StringResources.StringTable.GetString(31026),
            StringResources.StringTable.GetString(31042), StringResources.StringTable.GetString(31058), StringResources.StringTable.GetString(31074), StringResources.StringTable.GetString(31090), StringResources.StringTable.GetString(31106),
            StringResources.StringTable.GetString(31122), StringResources.StringTable.GetString(31138), StringResources.StringTable.GetString(31154), StringResources.StringTable.GetString(31170), StringResources.StringTable.GetString(31186),
            StringResources.StringTable.GetString(31202), StringResources.StringTable.GetString(31218), StringResources.StringTable.GetString(31234), StringResources.StringTable.GetString(31250), StringResources.StringTable.GetString(31266),
            StringResources.StringTable.GetString(31282), StringResources.StringTable.GetString(31298), StringResources.StringTable.GetString(31314), StringResources.StringTable.GetString(31330), StringResources.StringTable.GetString(31346),
            StringResources.StringTable.GetString(31362), StringResources.StringTable.GetString(31378), StringResources.StringTable.GetString(31394), StringResources.StringTable.GetString(31410), StringResources.StringTable.GetString(31426),
            StringResources.StringTable.GetString(31442), StringResources.StringTable.GetString(31458), StringResources.StringTable.GetString(31474), StringResources.StringTable.GetString(31490), StringResources.StringTable.GetString(31506),
            StringResources.StringTable.GetString(31522), StringResources.StringTable.GetString(31538), StringResources.StringTable.GetString(31554), StringResources.StringTable.GetString(31572), StringResources.StringTable.GetString(31590),
            StringResources.StringTable.GetString(31608), StringResources.StringTable.GetString(31626), StringResources.StringTable.GetString(31644), StringResources.StringTable.GetString(31662), StringResources.StringTable.GetString(31680),
            StringResources.StringTable.GetString(31698), StringResources.StringTable.GetString(31716), StringResources.StringTable.GetString(31734), StringResources.StringTable.GetString(31752), StringResources.StringTable.GetString(31770),
            StringResources.StringTable.GetString(31788), StringResources.StringTable.GetString(31806), StringResources.StringTable.GetString(31824), StringResources.StringTable.GetString(31842), StringResources.StringTable.GetString(31860),
            StringResources.StringTable.GetString(31878), StringResources.StringTable.GetString(31896), StringResources.StringTable.GetString(31914), StringResources.StringTable.GetString(31932), StringResources.StringTable.GetString(31950),
            StringResources.StringTable.GetString(31968), StringResources.StringTable.GetString(31986), StringResources.StringTable.GetString(32004), StringResources.StringTable.GetString(32022), StringResources.StringTable.GetString(32040),
            StringResources.StringTable.GetString(32058), StringResources.StringTable.GetString(32076), StringResources.StringTable.GetString(32094), StringResources.StringTable.GetString(32112), StringResources.StringTable.GetString(32130),
            StringResources.StringTable.GetString(32148), StringResources.StringTable.GetString(32166), StringResources.StringTable.GetString(32184), StringResources.StringTable.GetString(32202), StringResources.StringTable.GetString(32220),
            StringResources.StringTable.GetString(32238), StringResources.StringTable.GetString(32256), StringResources.StringTable.GetString(32274), StringResources.StringTable.GetString(32292), StringResources.StringTable.GetString(32310),
            StringResources.StringTable.GetString(32328), StringResources.StringTable.GetString(32346), StringResources.StringTable.GetString(32364), StringResources.StringTable.GetString(32382), StringResources.StringTable.GetString(32400),
            StringResources.StringTable.GetString(32418), StringResources.StringTable.GetString(32436), StringResources.StringTable.GetString(32454), StringResources.StringTable.GetString(32472), StringResources.StringTable.GetString(32490),
            StringResources.StringTable.GetString(32508), StringResources.StringTable.GetString(32526), StringResources.StringTable.GetString(32544), StringResources.StringTable.GetString(32562), StringResources.StringTable.GetString(32580),
            StringResources.StringTable.GetString(32598), StringResources.StringTable.GetString(32616), StringResources.StringTable.GetString(32634), StringResources.StringTable.GetString(32652), StringResources.StringTable.GetString(32670),
            StringResources.StringTable.GetString(32688), StringResources.StringTable.GetString(32706), StringResources.StringTable.GetString(32724), StringResources.StringTable.GetString(32742), StringResources.StringTable.GetString(32760),
            StringResources.StringTable.GetString(32778), StringResources.StringTable.GetString(32796), StringResources.StringTable.GetString(32814), StringResources.StringTable.GetString(32832), StringResources.StringTable.GetString(32850),
            StringResources.StringTable.GetString(32868), StringResources.StringTable.GetString(32886), StringResources.StringTable.GetString(32904), StringResources.StringTable.GetString(32922), StringResources.StringTable.GetString(32940),
            StringResources.StringTable.GetString(32958), StringResources.StringTable.GetString(32976), StringResources.StringTable.GetString(32994), StringResources.StringTable.GetString(33012), StringResources.StringTable.GetString(33030),
            StringResources.StringTable.GetString(33048), StringResources.StringTable.GetString(33066), StringResources.StringTable.GetString(33084), StringResources.StringTable.GetString(33102), StringResources.StringTable.GetString(33120),
            StringResources.StringTable.GetString(33138), StringResources.StringTable.GetString(33156), StringResources.StringTable.GetString(33174), StringResources.StringTable.GetString(33192), StringResources.StringTable.GetString(33210),
            StringResources.StringTable.GetString(33228), StringResources.StringTable.GetString(33246), StringResources.StringTable.GetString(33264), StringResources.StringTable.GetString(33282), StringResources.StringTable.GetString(33300),
            StringResources.StringTable.GetString(33318), StringResources.StringTable.GetString(33336), StringResources.StringTable.GetString(33354), StringResources.StringTable.GetString(33372), StringResources.StringTable.GetString(33390),
            StringResources.StringTable.GetString(33408), StringResources.StringTable.GetString(33426), StringResources.StringTable.GetString(33444), StringResources.StringTable.GetString(33462), StringResources.StringTable.GetString(33480),
            StringResources.StringTable.GetString(33498), StringResources.StringTable.GetString(33516), StringResources.StringTable.GetString(33534), StringResources.StringTable.GetString(33552), StringResources.StringTable.GetString(33570),
            StringResources.StringTable.GetString(33588), StringResources.StringTable.GetString(33606), StringResources.StringTable.GetString(33624), StringResources.StringTable.GetString(33642), StringResources.StringTable.GetString(33660),
            StringResources.StringTable.GetString(33678), StringResources.StringTable.GetString(33696), StringResources.StringTable.GetString(33714), StringResources.StringTable.GetString(33734), StringResources.StringTable.GetString(33754),
            StringResources.StringTable.GetString(33774), StringResources.StringTable.GetString(33794), StringResources.StringTable.GetString(33814), StringResources.StringTable.GetString(33834), StringResources.StringTable.GetString(33854),
            StringResources.StringTable.GetString(33874), StringResources.StringTable.GetString(33894), StringResources.StringTable.GetString(33914), StringResources.StringTable.GetString(33934), StringResources.StringTable.GetString(33954),
            StringResources.StringTable.GetString(33974), StringResources.StringTable.GetString(33994), StringResources.StringTable.GetString(34014), StringResources.StringTable.GetString(34034), StringResources.StringTable.GetString(34054),
            StringResources.StringTable.GetString(34074), StringResources.StringTable.GetString(34094), StringResources.StringTable.GetString(34114), StringResources.StringTable.GetString(34134), StringResources.StringTable.GetString(34154),
            StringResources.StringTable.GetString(34174), StringResources.StringTable.GetString(34194), StringResources.StringTable.GetString(34214), StringResources.StringTable.GetString(34234), StringResources.StringTable.GetString(34254),
            StringResources.StringTable.GetString(34274), StringResources.StringTable.GetString(34294), StringResources.StringTable.GetString(34314), StringResources.StringTable.GetString(34334), StringResources.StringTable.GetString(34354),
            StringResources.StringTable.GetString(34374), StringResources.StringTable.GetString(34394), StringResources.StringTable.GetString(34414), StringResources.StringTable.GetString(34434), StringResources.StringTable.GetString(34454),
            StringResources.StringTable.GetString(34474), StringResources.StringTable.GetString(34494), StringResources.StringTable.GetString(34514), StringResources.StringTable.GetString(34534), StringResources.StringTable.GetString(34554),
            StringResources.StringTable.GetString(34574), StringResources.StringTable.GetString(34594), StringResources.StringTable.GetString(34614), StringResources.StringTable.GetString(34636), StringResources.StringTable.GetString(34658),
            StringResources.StringTable.GetString(34680), StringResources.StringTable.GetString(34702), StringResources.StringTable.GetString(34724), StringResources.StringTable.GetString(34746), StringResources.StringTable.GetString(34768),
            StringResources.StringTable.GetString(34790), StringResources.StringTable.GetString(34812)})
        Me.ComboBox38.Location = New System.Drawing.Point(149, 31)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(90, 20)
        Me.ComboBox38.TabIndex = 42
        Me.ComboBox38.Tag = "1,1,1"
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label167.Location = New System.Drawing.Point(132, 35)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(17, 12)
        Me.Label167.TabIndex = 41
        Me.Label167.Text = "至"
        Me.TextBox92.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox92.Location = New System.Drawing.Point(60, 31)
        Me.TextBox92.Multiline = True
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(72, 21)
        Me.TextBox92.TabIndex = 28
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(7, 35)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(53, 12)
        Me.Label169.TabIndex = 27
        Me.Label169.Text = "和值范围"
        Me.Button136.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button136.Location = New System.Drawing.Point(297, 192)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(65, 36)
        Me.Button136.TabIndex = 12
        Me.Button136.Text = "重置"
        Me.Button136.UseVisualStyleBackColor = True
        Me.dgv多组两码合差不进位.AllowUserToAddRows = False
        Me.dgv多组两码合差不进位.AllowUserToDeleteRows = False
        Me.dgv多组两码合差不进位.AllowUserToResizeColumns = False
        Me.dgv多组两码合差不进位.AllowUserToResizeRows = False
        Me.dgv多组两码合差不进位.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle181.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle181.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle181.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle181.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle181.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle181.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle181.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码合差不进位.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle181
        Me.dgv多组两码合差不进位.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码合差不进位.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewCheckBoxColumn14})
        DataGridViewCellStyle182.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle182.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle182.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle182.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle182.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle182.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle182.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组两码合差不进位.DefaultCellStyle = DataGridViewCellStyle182
        Me.dgv多组两码合差不进位.EnableHeadersVisualStyles = False
        Me.dgv多组两码合差不进位.Location = New System.Drawing.Point(6, 63)
        Me.dgv多组两码合差不进位.Name = "dgv多组两码合差不进位"
        DataGridViewCellStyle183.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle183.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle183.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle183.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle183.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle183.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle183.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码合差不进位.RowHeadersDefaultCellStyle = DataGridViewCellStyle183
        Me.dgv多组两码合差不进位.RowHeadersVisible = False
        DataGridViewCellStyle184.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle184.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle184.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组两码合差不进位.RowsDefaultCellStyle = DataGridViewCellStyle184
        Me.dgv多组两码合差不进位.RowTemplate.Height = 18
        Me.dgv多组两码合差不进位.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码合差不进位.Size = New System.Drawing.Size(287, 296)
        Me.dgv多组两码合差不进位.TabIndex = 11
        Me.DataGridViewTextBoxColumn44.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn44.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn44.HeaderText = "和值范围"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn45.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn45.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn45.HeaderText = "注数"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewCheckBoxColumn14.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn14.HeaderText = "注数"
        Me.DataGridViewCheckBoxColumn14.Name = "DataGridViewCheckBoxColumn14"
        Me.DataGridViewCheckBoxColumn14.Width = 50
        Me.Button137.Location = New System.Drawing.Point(297, 149)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(65, 36)
        Me.Button137.TabIndex = 3
        Me.Button137.Text = "生成"
        Me.Button137.UseVisualStyleBackColor = True
        Me.Button138.Location = New System.Drawing.Point(297, 106)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(65, 36)
        Me.Button138.TabIndex = 2
        Me.Button138.Text = "删除"
        Me.Button138.UseVisualStyleBackColor = True
        Me.Button139.Location = New System.Drawing.Point(297, 63)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(65, 36)
        Me.Button139.TabIndex = 1
        Me.Button139.Text = "添加"
        Me.Button139.UseVisualStyleBackColor = True
        Me.GroupBox44.Controls.Add(Me.Panel27)
        Me.GroupBox44.Controls.Add(Me.Button430)
        Me.GroupBox44.Controls.Add(Me.Button189)
        Me.GroupBox44.Controls.Add(Me.Button168)
        Me.GroupBox44.Controls.Add(Me.CheckBox97)
        Me.GroupBox44.Controls.Add(Me.CheckBox98)
        Me.GroupBox44.Controls.Add(Me.ComboBox40)
        Me.GroupBox44.Controls.Add(Me.Label174)
        Me.GroupBox44.Controls.Add(Me.TextBox93)
        Me.GroupBox44.Controls.Add(Me.Label176)
        Me.GroupBox44.Controls.Add(Me.Button140)
        Me.GroupBox44.Controls.Add(Me.dgv多组两码合差进位)
        Me.GroupBox44.Controls.Add(Me.Button141)
        Me.GroupBox44.Controls.Add(Me.Button142)
        Me.GroupBox44.Controls.Add(Me.Button143)
        Me.GroupBox44.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox44.Location = New System.Drawing.Point(383, 3)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(367, 475)
        Me.GroupBox44.TabIndex = 55
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "规则"
        Me.Panel27.Controls.Add(Me.Panel28)
        Me.Panel27.Controls.Add(Me.Panel29)
        Me.Panel27.Location = New System.Drawing.Point(2, 384)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(360, 88)
        Me.Panel27.TabIndex = 98
        Me.Panel27.Tag = "组选规则"
        Me.Panel28.Controls.Add(Me.NumericUpDown207)
        Me.Panel28.Controls.Add(Me.Label276)
        Me.Panel28.Controls.Add(Me.Label277)
        Me.Panel28.Controls.Add(Me.NumericUpDown208)
        Me.Panel28.Controls.Add(Me.NumericUpDown209)
        Me.Panel28.Controls.Add(Me.NumericUpDown210)
        Me.Panel28.Controls.Add(Me.Label278)
        Me.Panel28.Controls.Add(Me.Label279)
        Me.Panel28.Controls.Add(Me.Label280)
        Me.Panel28.Controls.Add(Me.NumericUpDown211)
        Me.Panel28.Controls.Add(Me.NumericUpDown212)
        Me.Panel28.Controls.Add(Me.Label281)
        Me.Panel28.Controls.Add(Me.Label282)
        Me.Panel28.Controls.Add(Me.Label283)
        Me.Panel28.Controls.Add(Me.NumericUpDown213)
        Me.Panel28.Controls.Add(Me.NumericUpDown214)
        Me.Panel28.Controls.Add(Me.NumericUpDown215)
        Me.Panel28.Controls.Add(Me.Label284)
        Me.Panel28.Controls.Add(Me.NumericUpDown216)
        Me.Panel28.Controls.Add(Me.NumericUpDown217)
        Me.Panel28.Controls.Add(Me.NumericUpDown218)
        Me.Panel28.Controls.Add(Me.Label285)
        Me.Panel28.Controls.Add(Me.Label286)
        Me.Panel28.Controls.Add(Me.Label287)
        Me.Panel28.Location = New System.Drawing.Point(1, 3)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(355, 78)
        Me.Panel28.TabIndex = 35
        Me.Panel28.Tag = "5星"
        Me.NumericUpDown207.Location = New System.Drawing.Point(298, 51)
        Me.NumericUpDown207.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown207.Name = "NumericUpDown207"
        Me.NumericUpDown207.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown207.TabIndex = 64
        Me.Label276.AutoSize = True
        Me.Label276.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label276.Location = New System.Drawing.Point(2, 7)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(59, 12)
        Me.Label276.TabIndex = 17
        Me.Label276.Text = "千包精码"
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label277.Location = New System.Drawing.Point(115, 7)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(11, 12)
        Me.Label277.TabIndex = 32
        Me.Label277.Text = "："
        Me.NumericUpDown208.Location = New System.Drawing.Point(233, 51)
        Me.NumericUpDown208.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown208.Name = "NumericUpDown208"
        Me.NumericUpDown208.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown208.TabIndex = 63
        Me.NumericUpDown209.Location = New System.Drawing.Point(61, 3)
        Me.NumericUpDown209.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown209.Name = "NumericUpDown209"
        Me.NumericUpDown209.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown209.TabIndex = 37
        Me.NumericUpDown210.Location = New System.Drawing.Point(126, 3)
        Me.NumericUpDown210.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown210.Name = "NumericUpDown210"
        Me.NumericUpDown210.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown210.TabIndex = 38
        Me.Label278.AutoSize = True
        Me.Label278.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label278.Location = New System.Drawing.Point(180, 7)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(53, 12)
        Me.Label278.TabIndex = 39
        Me.Label278.Text = "百包精码"
        Me.Label279.AutoSize = True
        Me.Label279.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label279.Location = New System.Drawing.Point(287, 55)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(11, 12)
        Me.Label279.TabIndex = 62
        Me.Label279.Text = "："
        Me.Label280.AutoSize = True
        Me.Label280.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label280.Location = New System.Drawing.Point(287, 7)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(11, 12)
        Me.Label280.TabIndex = 40
        Me.Label280.Text = "："
        Me.NumericUpDown211.Location = New System.Drawing.Point(233, 3)
        Me.NumericUpDown211.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown211.Name = "NumericUpDown211"
        Me.NumericUpDown211.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown211.TabIndex = 41
        Me.NumericUpDown212.Location = New System.Drawing.Point(298, 3)
        Me.NumericUpDown212.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown212.Name = "NumericUpDown212"
        Me.NumericUpDown212.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown212.TabIndex = 42
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label281.Location = New System.Drawing.Point(8, 31)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(53, 12)
        Me.Label281.TabIndex = 49
        Me.Label281.Text = "十包精码"
        Me.Label282.AutoSize = True
        Me.Label282.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label282.Location = New System.Drawing.Point(186, 55)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(47, 12)
        Me.Label282.TabIndex = 61
        Me.Label282.Text = "豹子合码"
        Me.Label283.AutoSize = True
        Me.Label283.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label283.Location = New System.Drawing.Point(115, 31)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(11, 12)
        Me.Label283.TabIndex = 50
        Me.Label283.Text = "："
        Me.NumericUpDown213.Location = New System.Drawing.Point(61, 27)
        Me.NumericUpDown213.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown213.Name = "NumericUpDown213"
        Me.NumericUpDown213.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown213.TabIndex = 51
        Me.NumericUpDown214.Location = New System.Drawing.Point(126, 27)
        Me.NumericUpDown214.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown214.Name = "NumericUpDown214"
        Me.NumericUpDown214.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown214.TabIndex = 52
        Me.NumericUpDown215.Location = New System.Drawing.Point(126, 51)
        Me.NumericUpDown215.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown215.Name = "NumericUpDown215"
        Me.NumericUpDown215.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown215.TabIndex = 60
        Me.Label284.AutoSize = True
        Me.Label284.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label284.Location = New System.Drawing.Point(180, 31)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(53, 12)
        Me.Label284.TabIndex = 53
        Me.Label284.Text = "个包精码"
        Me.NumericUpDown216.Location = New System.Drawing.Point(298, 27)
        Me.NumericUpDown216.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown216.Name = "NumericUpDown216"
        Me.NumericUpDown216.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown216.TabIndex = 56
        Me.NumericUpDown217.Location = New System.Drawing.Point(61, 51)
        Me.NumericUpDown217.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown217.Name = "NumericUpDown217"
        Me.NumericUpDown217.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown217.TabIndex = 59
        Me.NumericUpDown218.Location = New System.Drawing.Point(233, 27)
        Me.NumericUpDown218.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown218.Name = "NumericUpDown218"
        Me.NumericUpDown218.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown218.TabIndex = 55
        Me.Label285.AutoSize = True
        Me.Label285.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label285.Location = New System.Drawing.Point(287, 31)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(11, 12)
        Me.Label285.TabIndex = 54
        Me.Label285.Text = "："
        Me.Label286.AutoSize = True
        Me.Label286.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label286.Location = New System.Drawing.Point(8, 55)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(53, 12)
        Me.Label286.TabIndex = 57
        Me.Label286.Text = "白板个数"
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label287.Location = New System.Drawing.Point(115, 55)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(11, 12)
        Me.Label287.TabIndex = 58
        Me.Label287.Text = "："
        Me.Panel29.Controls.Add(Me.Label288)
        Me.Panel29.Controls.Add(Me.Label289)
        Me.Panel29.Controls.Add(Me.NumericUpDown219)
        Me.Panel29.Controls.Add(Me.NumericUpDown220)
        Me.Panel29.Controls.Add(Me.Label290)
        Me.Panel29.Controls.Add(Me.Label291)
        Me.Panel29.Controls.Add(Me.NumericUpDown221)
        Me.Panel29.Controls.Add(Me.NumericUpDown222)
        Me.Panel29.Controls.Add(Me.NumericUpDown223)
        Me.Panel29.Controls.Add(Me.Label292)
        Me.Panel29.Controls.Add(Me.NumericUpDown224)
        Me.Panel29.Controls.Add(Me.Label293)
        Me.Panel29.Controls.Add(Me.Label294)
        Me.Panel29.Controls.Add(Me.NumericUpDown225)
        Me.Panel29.Controls.Add(Me.Label295)
        Me.Panel29.Controls.Add(Me.NumericUpDown226)
        Me.Panel29.Location = New System.Drawing.Point(2, 3)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(355, 55)
        Me.Panel29.TabIndex = 34
        Me.Panel29.Tag = "4星"
        Me.Label288.AutoSize = True
        Me.Label288.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label288.Location = New System.Drawing.Point(7, 8)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(53, 12)
        Me.Label288.TabIndex = 17
        Me.Label288.Text = "个包合差"
        Me.Label289.AutoSize = True
        Me.Label289.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label289.Location = New System.Drawing.Point(114, 8)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(11, 12)
        Me.Label289.TabIndex = 32
        Me.Label289.Text = "："
        Me.NumericUpDown219.Location = New System.Drawing.Point(60, 4)
        Me.NumericUpDown219.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown219.Name = "NumericUpDown219"
        Me.NumericUpDown219.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown219.TabIndex = 37
        Me.NumericUpDown220.Location = New System.Drawing.Point(125, 4)
        Me.NumericUpDown220.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown220.Name = "NumericUpDown220"
        Me.NumericUpDown220.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown220.TabIndex = 38
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label290.Location = New System.Drawing.Point(181, 8)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(53, 12)
        Me.Label290.TabIndex = 39
        Me.Label290.Text = "百包合差"
        Me.Label291.AutoSize = True
        Me.Label291.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label291.Location = New System.Drawing.Point(288, 8)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(11, 12)
        Me.Label291.TabIndex = 40
        Me.Label291.Text = "："
        Me.NumericUpDown221.Location = New System.Drawing.Point(234, 4)
        Me.NumericUpDown221.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown221.Name = "NumericUpDown221"
        Me.NumericUpDown221.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown221.TabIndex = 41
        Me.NumericUpDown222.Location = New System.Drawing.Point(299, 4)
        Me.NumericUpDown222.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown222.Name = "NumericUpDown222"
    End Sub

    ' Property blocks missing between the neighbouring parts, rebuilt from their twin blocks.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        Dim DataGridViewCellStyle185 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle186 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle187 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle188 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label313.Size = New System.Drawing.Size(11, 12)
        Me.Label313.TabIndex = 32
        Me.Label313.Text = StringResources.StringTable.GetString(2348)
        Me.NumericUpDown243.Location = New System.Drawing.Point(60, 4)
        Me.NumericUpDown243.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown243.Name = "NumericUpDown243"
        Me.NumericUpDown243.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown243.TabIndex = 37
        Me.NumericUpDown244.Location = New System.Drawing.Point(125, 4)
        Me.NumericUpDown244.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown244.Name = "NumericUpDown244"
        Me.NumericUpDown244.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown244.TabIndex = 38
        Me.Label314.AutoSize = True
        Me.Label314.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label314.Location = New System.Drawing.Point(181, 8)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(53, 12)
        Me.Label314.TabIndex = 39
        Me.Label314.Text = StringResources.StringTable.GetString(7796)
        Me.Label315.AutoSize = True
        Me.Label315.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label315.Location = New System.Drawing.Point(288, 8)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(11, 12)
        Me.Label315.TabIndex = 40
        Me.Label315.Text = StringResources.StringTable.GetString(2348)
        Me.NumericUpDown245.Location = New System.Drawing.Point(234, 4)
        Me.NumericUpDown245.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown245.Name = "NumericUpDown245"
        Me.NumericUpDown245.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown245.TabIndex = 41
        Me.NumericUpDown246.Location = New System.Drawing.Point(299, 4)
        Me.NumericUpDown246.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown246.Name = "NumericUpDown246"
        Me.NumericUpDown246.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown246.TabIndex = 42
        Me.NumericUpDown247.Location = New System.Drawing.Point(299, 28)
        Me.NumericUpDown247.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown247.Name = "NumericUpDown247"
        Me.NumericUpDown247.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown247.TabIndex = 56
        Me.Label316.AutoSize = True
        Me.Label316.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label316.Location = New System.Drawing.Point(13, 32)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(47, 12)
        Me.Label316.TabIndex = 49
        Me.Label316.Text = StringResources.StringTable.GetString(7946)
        Me.NumericUpDown248.Location = New System.Drawing.Point(234, 28)
        Me.NumericUpDown248.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown248.Name = "NumericUpDown248"
        Me.NumericUpDown248.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown248.TabIndex = 55
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label317.Location = New System.Drawing.Point(114, 32)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(11, 12)
        Me.Label317.TabIndex = 50
        Me.Label317.Text = StringResources.StringTable.GetString(2348)
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label318.Location = New System.Drawing.Point(288, 32)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(11, 12)
        Me.Label318.TabIndex = 54
        Me.Label318.Text = StringResources.StringTable.GetString(2348)
        Me.NumericUpDown249.Location = New System.Drawing.Point(60, 28)
        Me.NumericUpDown249.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown249.Name = "NumericUpDown249"
        Me.NumericUpDown249.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown249.TabIndex = 51
        Me.Label319.AutoSize = True
        Me.Label319.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label319.Location = New System.Drawing.Point(187, 32)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(47, 12)
        Me.Label319.TabIndex = 53
        Me.Label319.Text = StringResources.StringTable.GetString(8080)
        Me.NumericUpDown250.Location = New System.Drawing.Point(125, 28)
        Me.NumericUpDown250.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown250.Name = "NumericUpDown250"
        Me.NumericUpDown250.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown250.TabIndex = 52
        Me.Button433.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button433.Location = New System.Drawing.Point(295, 229)
        Me.Button433.Name = "Button433"
        Me.Button433.Size = New System.Drawing.Size(65, 36)
        Me.Button433.TabIndex = 95
        Me.Button433.Text = StringResources.StringTable.GetString(2256)
        Me.Button433.UseVisualStyleBackColor = True
        Me.Button194.Location = New System.Drawing.Point(295, 315)
        Me.Button194.Name = "Button194"
        Me.Button194.Size = New System.Drawing.Size(65, 36)
        Me.Button194.TabIndex = 94
        Me.Button194.Text = StringResources.StringTable.GetString(2288)
        Me.Button194.UseVisualStyleBackColor = True
        Me.Button172.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button172.Location = New System.Drawing.Point(295, 272)
        Me.Button172.Name = "Button172"
        Me.Button172.Size = New System.Drawing.Size(65, 36)
        Me.Button172.TabIndex = 93
        Me.Button172.Text = StringResources.StringTable.GetString(2316)
        Me.Button172.UseVisualStyleBackColor = True
        Me.CheckBox135.AutoSize = True
        Me.CheckBox135.Location = New System.Drawing.Point(109, 360)
        Me.CheckBox135.Name = "CheckBox135"
        Me.CheckBox135.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox135.TabIndex = 48
        Me.CheckBox135.Text = StringResources.StringTable.GetString(2606)
        Me.CheckBox135.UseVisualStyleBackColor = True
        Me.CheckBox136.AutoSize = True
        Me.CheckBox136.Location = New System.Drawing.Point(157, 360)
        Me.CheckBox136.Name = "CheckBox136"
        Me.CheckBox136.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox136.TabIndex = 47
        Me.CheckBox136.Text = StringResources.StringTable.GetString(1146)
        Me.CheckBox136.UseVisualStyleBackColor = True
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {StringResources.StringTable.GetString(2636), StringResources.StringTable.GetString(2642), StringResources.StringTable.GetString(2648), StringResources.StringTable.GetString(2654), StringResources.StringTable.GetString(2660), StringResources.StringTable.GetString(2668), StringResources.StringTable.GetString(2676), StringResources.StringTable.GetString(2684), StringResources.StringTable.GetString(2692), StringResources.StringTable.GetString(2700), StringResources.StringTable.GetString(2708), StringResources.StringTable.GetString(2718), StringResources.StringTable.GetString(2728), StringResources.StringTable.GetString(2738)})
        Me.ComboBox19.Location = New System.Drawing.Point(147, 22)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(90, 20)
        Me.ComboBox19.TabIndex = 42
        Me.ComboBox19.Tag = StringResources.StringTable.GetString(2770)
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label56.Location = New System.Drawing.Point(130, 26)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(17, 12)
        Me.Label56.TabIndex = 41
        Me.Label56.Text = StringResources.StringTable.GetString(2798)
        Me.TextBox95.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox95.Location = New System.Drawing.Point(58, 22)
        Me.TextBox95.Multiline = True
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(72, 21)
        Me.TextBox95.TabIndex = 28
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(17, 26)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(41, 12)
        Me.Label90.TabIndex = 27
        Me.Label90.Text = StringResources.StringTable.GetString(38768)
        Me.Button43.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button43.Location = New System.Drawing.Point(295, 186)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(65, 36)
        Me.Button43.TabIndex = 12
        Me.Button43.Text = StringResources.StringTable.GetString(2462)
        Me.Button43.UseVisualStyleBackColor = True
        Me.dgv多组两码合1.AllowUserToAddRows = False
        Me.dgv多组两码合1.AllowUserToDeleteRows = False
        Me.dgv多组两码合1.AllowUserToResizeColumns = False
        Me.dgv多组两码合1.AllowUserToResizeRows = False
        Me.dgv多组两码合1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle185.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle185.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle185.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle185.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle185.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle185.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle185.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码合1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle185
        Me.dgv多组两码合1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv多组两码合1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn27, Me.DataGridViewCheckBoxColumn20})
        DataGridViewCellStyle186.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle186.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle186.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle186.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle186.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle186.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle186.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv多组两码合1.DefaultCellStyle = DataGridViewCellStyle186
        Me.dgv多组两码合1.EnableHeadersVisualStyles = False
        Me.dgv多组两码合1.Location = New System.Drawing.Point(6, 57)
        Me.dgv多组两码合1.Name = "dgv多组两码合1"
        DataGridViewCellStyle187.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle187.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle187.Font = New System.Drawing.Font(StringResources.StringTable.GetString(974), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle187.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle187.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle187.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle187.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv多组两码合1.RowHeadersDefaultCellStyle = DataGridViewCellStyle187
        Me.dgv多组两码合1.RowHeadersVisible = False
        DataGridViewCellStyle188.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle188.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle188.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgv多组两码合1.RowsDefaultCellStyle = DataGridViewCellStyle188
        Me.dgv多组两码合1.RowTemplate.Height = 18
        Me.dgv多组两码合1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv多组两码合1.Size = New System.Drawing.Size(287, 297)
        Me.dgv多组两码合1.TabIndex = 11
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.FillWeight = 140.3509!
        Me.DataGridViewTextBoxColumn2.HeaderText = StringResources.StringTable.GetString(38768)
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn27.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn27.FillWeight = 82.46239!
        Me.DataGridViewTextBoxColumn27.HeaderText = StringResources.StringTable.GetString(2942)
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewCheckBoxColumn20.FillWeight = 84.28545!
        Me.DataGridViewCheckBoxColumn20.HeaderText = StringResources.StringTable.GetString(1146)
        Me.DataGridViewCheckBoxColumn20.Name = "DataGridViewCheckBoxColumn20"
        Me.DataGridViewCheckBoxColumn20.Width = 50
        Me.Button59.Location = New System.Drawing.Point(295, 143)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(65, 36)
        Me.Button59.TabIndex = 3
        Me.Button59.Text = StringResources.StringTable.GetString(2490)
        Me.Button59.UseVisualStyleBackColor = True
        Me.Button60.Location = New System.Drawing.Point(295, 100)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(65, 36)
        Me.Button60.TabIndex = 2
        Me.Button60.Text = StringResources.StringTable.GetString(2518)
        Me.Button60.UseVisualStyleBackColor = True
        Me.Button61.Location = New System.Drawing.Point(295, 57)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(65, 36)
        Me.Button61.TabIndex = 1
        Me.Button61.Text = StringResources.StringTable.GetString(2546)
        Me.Button61.UseVisualStyleBackColor = True
        Me.GroupBox36.Controls.Add(Me.CheckBox73)
        Me.GroupBox36.Controls.Add(Me.ComboBox22)
        Me.GroupBox36.Controls.Add(Me.ComboBox23)
        Me.GroupBox36.Controls.Add(Me.Button53)
        Me.GroupBox36.Controls.Add(Me.RadioButton105)
        Me.GroupBox36.Controls.Add(Me.RadioButton106)
        Me.GroupBox36.Controls.Add(Me.Label70)
        Me.GroupBox36.Controls.Add(Me.Label81)
        Me.GroupBox36.Location = New System.Drawing.Point(16, 6)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(747, 50)
        Me.GroupBox36.TabIndex = 51
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "期号范围"
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Location = New System.Drawing.Point(238, 21)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox73.TabIndex = 31
        Me.CheckBox73.Text = "全选期号"
        Me.CheckBox73.UseVisualStyleBackColor = True
        Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox22.Location = New System.Drawing.Point(149, 19)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox22.TabIndex = 30
        Me.ComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.ComboBox23.Location = New System.Drawing.Point(90, 19)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox23.TabIndex = 29
        Me.Button53.Location = New System.Drawing.Point(577, 13)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(86, 33)
        Me.Button53.TabIndex = 27
        Me.Button53.Text = "刷新遗漏"
        Me.Button53.UseVisualStyleBackColor = True
        Me.RadioButton105.AutoSize = True
        Me.RadioButton105.Location = New System.Drawing.Point(419, 21)
        Me.RadioButton105.Name = "RadioButton105"
        Me.RadioButton105.Size = New System.Drawing.Size(143, 16)
        Me.RadioButton105.TabIndex = 26
        Me.RadioButton105.Text = "只能选择奇偶路个数"
        Me.RadioButton105.UseVisualStyleBackColor = True
        Me.RadioButton106.AutoSize = True
        Me.RadioButton106.Checked = True
        Me.RadioButton106.Location = New System.Drawing.Point(312, 21)
        Me.RadioButton106.Name = "RadioButton106"
        Me.RadioButton106.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton106.TabIndex = 25
        Me.RadioButton106.TabStop = True
        Me.RadioButton106.Text = "可以连续期数"
        Me.RadioButton106.UseVisualStyleBackColor = True
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label70.Location = New System.Drawing.Point(138, 23)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(11, 12)
        Me.Label70.TabIndex = 24
        Me.Label70.Text = "~"
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label81.Location = New System.Drawing.Point(13, 23)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(77, 12)
        Me.Label81.TabIndex = 21
        Me.Label81.Text = "期号选择区间"
        Me.TabPage13.Controls.Add(Me.TabControl6)
        Me.TabPage13.Controls.Add(Me.GroupBox37)
        Me.TabPage13.Location = New System.Drawing.Point(4, 49)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(844, 577)
        Me.TabPage13.TabIndex = 13
        Me.TabPage13.Text = "热块"
        Me.TabPage13.UseVisualStyleBackColor = True
        Me.TabControl6.Controls.Add(Me.TabPage21)
        Me.TabControl6.Controls.Add(Me.TabPage22)
        Me.TabControl6.Controls.Add(Me.TabPage23)
        Me.TabControl6.Location = New System.Drawing.Point(16, 62)
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.SelectedIndex = 0
        Me.TabControl6.Size = New System.Drawing.Size(812, 510)
        Me.TabControl6.TabIndex = 54
        Me.TabPage21.Controls.Add(Me.gb多组段组容错)
        Me.TabPage21.Controls.Add(Me.gb多组分解式容错)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(804, 484)
        Me.TabPage21.TabIndex = 0
        Me.TabPage21.Text = "段组"
        Me.TabPage21.UseVisualStyleBackColor = True
        Me.gb多组段组容错.Controls.Add(Me.Panel36)
        Me.gb多组段组容错.Controls.Add(Me.Button435)
        Me.gb多组段组容错.Controls.Add(Me.Button195)
        Me.gb多组段组容错.Controls.Add(Me.Button173)
        Me.gb多组段组容错.Controls.Add(Me.ComboBox48)
        Me.gb多组段组容错.Controls.Add(Me.Label62)
        Me.gb多组段组容错.Controls.Add(Me.CheckBox99)
        Me.gb多组段组容错.Controls.Add(Me.CheckBox100)
        Me.gb多组段组容错.Controls.Add(Me.TextBox60)
        Me.gb多组段组容错.Controls.Add(Me.Label91)
        Me.gb多组段组容错.Controls.Add(Me.TextBox56)
        Me.gb多组段组容错.Controls.Add(Me.Label30)
        Me.gb多组段组容错.Controls.Add(Me.TextBox59)
        Me.gb多组段组容错.Controls.Add(Me.Label82)
        Me.gb多组段组容错.Controls.Add(Me.dgv多组段组)
        Me.gb多组段组容错.Controls.Add(Me.Button31)
        Me.gb多组段组容错.Controls.Add(Me.Button32)
        Me.gb多组段组容错.Controls.Add(Me.Button33)
        Me.gb多组段组容错.Controls.Add(Me.Button34)
        Me.gb多组段组容错.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.gb多组段组容错.Location = New System.Drawing.Point(3, 3)
        Me.gb多组段组容错.Name = "gb多组段组容错"
        Me.gb多组段组容错.Size = New System.Drawing.Size(365, 478)
        Me.gb多组段组容错.TabIndex = 48
        Me.gb多组段组容错.TabStop = False
        Me.gb多组段组容错.Text = "多组段组容错"
        Me.Panel36.Controls.Add(Me.Panel37)
        Me.Panel36.Controls.Add(Me.Panel38)
        Me.Panel36.Location = New System.Drawing.Point(0, 387)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(360, 88)
        Me.Panel36.TabIndex = 99
        Me.Panel36.Tag = "固定2"
        Me.Panel37.Controls.Add(Me.NumericUpDown5)
        Me.Panel37.Controls.Add(Me.Label89)
        Me.Panel37.Controls.Add(Me.Label94)
        Me.Panel37.Controls.Add(Me.NumericUpDown6)
        Me.Panel37.Controls.Add(Me.NumericUpDown7)
        Me.Panel37.Controls.Add(Me.NumericUpDown13)
        Me.Panel37.Controls.Add(Me.Label105)
        Me.Panel37.Controls.Add(Me.Label106)
        Me.Panel37.Controls.Add(Me.Label107)
        Me.Panel37.Controls.Add(Me.NumericUpDown14)
        Me.Panel37.Controls.Add(Me.NumericUpDown15)
        Me.Panel37.Controls.Add(Me.Label108)
        Me.Panel37.Controls.Add(Me.Label109)
        Me.Panel37.Controls.Add(Me.Label110)
        Me.Panel37.Controls.Add(Me.NumericUpDown32)
        Me.Panel37.Controls.Add(Me.NumericUpDown33)
        Me.Panel37.Controls.Add(Me.NumericUpDown251)
        Me.Panel37.Controls.Add(Me.Label320)
        Me.Panel37.Controls.Add(Me.NumericUpDown252)
        Me.Panel37.Controls.Add(Me.NumericUpDown253)
        Me.Panel37.Controls.Add(Me.NumericUpDown254)
        Me.Panel37.Controls.Add(Me.Label321)
        Me.Panel37.Controls.Add(Me.Label322)
        Me.Panel37.Controls.Add(Me.Label323)
        Me.Panel37.Location = New System.Drawing.Point(1, 3)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(355, 78)
        Me.Panel37.TabIndex = 35
        Me.Panel37.Tag = "5星"
        Me.NumericUpDown5.Location = New System.Drawing.Point(298, 51)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown5.TabIndex = 64
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
    End Sub
End Class
