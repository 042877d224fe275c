Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        '
        'NumericUpDown222
        '
        Me.NumericUpDown222.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown222.TabIndex = 42
        '
        'NumericUpDown223
        '
        Me.NumericUpDown223.Location = New System.Drawing.Point(299, 28)
        Me.NumericUpDown223.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown223.Name = "NumericUpDown223"
        Me.NumericUpDown223.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown223.TabIndex = 56
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label292.Location = New System.Drawing.Point(13, 32)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(47, 12)
        Me.Label292.TabIndex = 49
        Me.Label292.Text = "11选5："
        '
        'NumericUpDown224
        '
        Me.NumericUpDown224.Location = New System.Drawing.Point(234, 28)
        Me.NumericUpDown224.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown224.Name = "NumericUpDown224"
        Me.NumericUpDown224.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown224.TabIndex = 55
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label293.Location = New System.Drawing.Point(114, 32)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(11, 12)
        Me.Label293.TabIndex = 50
        Me.Label293.Text = "～"
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label294.Location = New System.Drawing.Point(288, 32)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(11, 12)
        Me.Label294.TabIndex = 54
        Me.Label294.Text = "～"
        '
        'NumericUpDown225
        '
        Me.NumericUpDown225.Location = New System.Drawing.Point(60, 28)
        Me.NumericUpDown225.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown225.Name = "NumericUpDown225"
        Me.NumericUpDown225.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown225.TabIndex = 51
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label295.Location = New System.Drawing.Point(187, 32)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(47, 12)
        Me.Label295.TabIndex = 53
        Me.Label295.Text = "时时彩："
        '
        'NumericUpDown226
        '
        Me.NumericUpDown226.Location = New System.Drawing.Point(125, 28)
        Me.NumericUpDown226.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.NumericUpDown226.Name = "NumericUpDown226"
        Me.NumericUpDown226.Size = New System.Drawing.Size(54, 21)
        Me.NumericUpDown226.TabIndex = 52
        '
        'Button430
        '
        Me.Button430.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button430.Location = New System.Drawing.Point(297, 235)
        Me.Button430.Name = "Button430"
        Me.Button430.Size = New System.Drawing.Size(65, 36)
        Me.Button430.TabIndex = 95
        Me.Button430.Text = "截短"
        Me.Button430.UseVisualStyleBackColor = True
        '
        'Button189
        '
        Me.Button189.Location = New System.Drawing.Point(297, 321)
        Me.Button189.Name = "Button189"
        Me.Button189.Size = New System.Drawing.Size(65, 36)
        Me.Button189.TabIndex = 94
        Me.Button189.Text = "全部"
        Me.Button189.UseVisualStyleBackColor = True
        '
        'Button168
        '
        Me.Button168.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button168.Location = New System.Drawing.Point(297, 278)
        Me.Button168.Name = "Button168"
        Me.Button168.Size = New System.Drawing.Size(65, 36)
        Me.Button168.TabIndex = 93
        Me.Button168.Text = "截长"
        Me.Button168.UseVisualStyleBackColor = True
        '
        'CheckBox97
        '
        Me.CheckBox97.AutoSize = True
        Me.CheckBox97.Location = New System.Drawing.Point(110, 365)
        Me.CheckBox97.Name = "CheckBox97"
        Me.CheckBox97.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox97.TabIndex = 48
        Me.CheckBox97.Text = "新功"
        Me.CheckBox97.UseVisualStyleBackColor = True
        '
        'CheckBox98
        '
        Me.CheckBox98.AutoSize = True
        Me.CheckBox98.Location = New System.Drawing.Point(158, 365)
        Me.CheckBox98.Name = "CheckBox98"
        Me.CheckBox98.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox98.TabIndex = 47
        Me.CheckBox98.Text = "旧功"
        Me.CheckBox98.UseVisualStyleBackColor = True
        '
        'ComboBox40
        '
        Me.ComboBox40.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Items.AddRange(New Object() {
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
    End Sub

End Class
