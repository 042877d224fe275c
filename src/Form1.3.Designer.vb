Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.GroupBox20.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.gb多组胆码容错.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.NumericUpDown95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown104, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv多组不定位匹配1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox38.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.NumericUpDown107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown118, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.NumericUpDown119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv多组不定位匹配2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown81, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        CType(Me.NumericUpDown127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv多组不定位匹配3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.NumericUpDown135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown146, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.NumericUpDown147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv多组两码积匹配1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox29.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        CType(Me.NumericUpDown155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown166, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        CType(Me.NumericUpDown167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv多组两码差不进位, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox42.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown182, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel23.SuspendLayout()
        CType(Me.NumericUpDown183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv多组两码差进位, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown198, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel26.SuspendLayout()
        CType(Me.NumericUpDown199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv多组两码合差不进位, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox44.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        CType(Me.NumericUpDown207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown218, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel29.SuspendLayout()
        CType(Me.NumericUpDown219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv多组两码合差进位, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox31.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv多组定位复式匹配1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox33.SuspendLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv多组定位复式匹配2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage20.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel32.SuspendLayout()
        CType(Me.NumericUpDown74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv多组两码合, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel34.SuspendLayout()
        CType(Me.NumericUpDown231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown237, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown242, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel35.SuspendLayout()
        CType(Me.NumericUpDown243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv多组两码合1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox36.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabControl6.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.gb多组段组容错.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown254, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel38.SuspendLayout()
        CType(Me.NumericUpDown255, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown258, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown259, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown260, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown261, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown262, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv多组段组, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb多组分解式容错.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel40.SuspendLayout()
        CType(Me.NumericUpDown263, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown267, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown268, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown269, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown271, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown272, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown273, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown274, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel41.SuspendLayout()
        CType(Me.NumericUpDown275, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown276, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown278, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown280, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv多组分解式, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage22.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel45.SuspendLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown284, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown285, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown286, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel46.SuspendLayout()
        CType(Me.NumericUpDown287, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown289, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown290, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown291, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown292, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown293, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown294, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv多组两码合段组, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox51.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel48.SuspendLayout()
        CType(Me.NumericUpDown295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown296, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown312, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown316, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown319, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown320, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown321, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel49.SuspendLayout()
        CType(Me.NumericUpDown322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown324, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown329, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv多组两码积段组, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage23.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.Panel51.SuspendLayout()
        CType(Me.NumericUpDown330, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown332, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown333, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown334, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown336, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown337, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown338, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown339, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown340, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown341, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel52.SuspendLayout()
        CType(Me.NumericUpDown342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown348, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown349, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv多组两码差进位段组, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox50.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.Panel54.SuspendLayout()
        CType(Me.NumericUpDown350, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown351, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown355, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown356, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown357, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown358, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown359, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown361, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel55.SuspendLayout()
        CType(Me.NumericUpDown362, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown364, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown366, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown371, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown372, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv多组两码差不进位段组, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox37.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.NumericUpDown70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown311, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel43.SuspendLayout()
        CType(Me.NumericUpDown308, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown309, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown307, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox48.SuspendLayout()
        CType(Me.dgv交集工具, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox45.SuspendLayout()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.TabControl7.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        Me.GroupBox166.SuspendLayout()
        Me.GroupBox167.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        CType(Me.dgv大底分割, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.dgv大底拼接, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.dgv奖号, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage32.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.GroupBox133.SuspendLayout()
        Me.GroupBox134.SuspendLayout()
        CType(Me.NumericUpDown298, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown297, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox135.SuspendLayout()
        CType(Me.MainDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox136.SuspendLayout()
        Me.GroupBox137.SuspendLayout()
        Me.TabPage33.SuspendLayout()
        CType(Me.NumericUpDown370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown369, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown302, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox139.SuspendLayout()
        CType(Me.dgv提取结果, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox138.SuspendLayout()
        CType(Me.dgv条件提取, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown301, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        CType(Me.NumericUpDown304, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown303, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.dgv过滤记录, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage40.SuspendLayout()
        CType(Me.NumericUpDown373, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown374, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown大底走势统计期数, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox165.SuspendLayout()
        CType(Me.dgv大底走势, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox164.SuspendLayout()
        CType(Me.dgv大底走势导入, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown299, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown300, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.NumericUpDown83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown94, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.LightYellow
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.更新数据ToolStripMenuItem, Me.保存配置文件ToolStripMenuItem, Me.访问官网ToolStripMenuItem, Me.帮助说明ToolStripMenuItem, Me.注册须知ToolStripMenuItem, Me.软件教程ToolStripMenuItem, Me.个人中心ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1011, 25)
        Me.MenuStrip1.TabIndex = 11
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '更新数据ToolStripMenuItem
        '
        Me.更新数据ToolStripMenuItem.Name = "更新数据ToolStripMenuItem"
        Me.更新数据ToolStripMenuItem.Size = New System.Drawing.Size(92, 21)
        Me.更新数据ToolStripMenuItem.Text = "更新数据(F)"
        '
        '保存配置文件ToolStripMenuItem
        '
        Me.保存配置文件ToolStripMenuItem.Name = "保存配置文件ToolStripMenuItem"
        Me.保存配置文件ToolStripMenuItem.Size = New System.Drawing.Size(92, 21)
        Me.保存配置文件ToolStripMenuItem.Text = "保存配置(&S)"
        '
        '访问官网ToolStripMenuItem
        '
        Me.访问官网ToolStripMenuItem.Name = "访问官网ToolStripMenuItem"
        Me.访问官网ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.访问官网ToolStripMenuItem.Text = "访问官网"
        '
        '帮助说明ToolStripMenuItem
        '
        Me.帮助说明ToolStripMenuItem.Name = "帮助说明ToolStripMenuItem"
        Me.帮助说明ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.帮助说明ToolStripMenuItem.Text = "帮助说明"
        '
        '注册须知ToolStripMenuItem
        '
        Me.注册须知ToolStripMenuItem.Name = "注册须知ToolStripMenuItem"
        Me.注册须知ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.注册须知ToolStripMenuItem.Text = "注册须知"
        '
        '软件教程ToolStripMenuItem
        '
        Me.软件教程ToolStripMenuItem.Name = "软件教程ToolStripMenuItem"
        Me.软件教程ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.软件教程ToolStripMenuItem.Text = "软件教程"
        '
        '个人中心ToolStripMenuItem
        '
        Me.个人中心ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.充值ToolStripMenuItem, Me.付费记录ToolStripMenuItem, Me.复制邀请码ToolStripMenuItem, Me.绑定手机号ToolStripMenuItem})
        Me.个人中心ToolStripMenuItem.Name = "个人中心ToolStripMenuItem"
        Me.个人中心ToolStripMenuItem.Size = New System.Drawing.Size(68, 21)
        Me.个人中心ToolStripMenuItem.Text = "个人中心"
        '
        '充值ToolStripMenuItem
        '
        Me.充值ToolStripMenuItem.Name = "充值ToolStripMenuItem"
        Me.充值ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.充值ToolStripMenuItem.Text = "充值(&C)"
        '
        '付费记录ToolStripMenuItem
        '
        Me.付费记录ToolStripMenuItem.Name = "付费记录ToolStripMenuItem"
        Me.付费记录ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.付费记录ToolStripMenuItem.Text = "付费记录(&P)"
        '
        '复制邀请码ToolStripMenuItem
        '
        Me.复制邀请码ToolStripMenuItem.Name = "复制邀请码ToolStripMenuItem"
        Me.复制邀请码ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.复制邀请码ToolStripMenuItem.Text = "复制邀请码(&Y)"
        '
        '绑定手机号ToolStripMenuItem
        '
        Me.绑定手机号ToolStripMenuItem.Name = "绑定手机号ToolStripMenuItem"
        Me.绑定手机号ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.绑定手机号ToolStripMenuItem.Text = "绑定手机号(&B)"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 677)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1011, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 12
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(888, 550)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(86, 33)
        Me.Button44.TabIndex = 26
        Me.Button44.Text = "记录(&L)"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.LightBlue
        Me.Button22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button22.Location = New System.Drawing.Point(880, 69)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(86, 33)
        Me.Button22.TabIndex = 21
        Me.Button22.Text = "记录(&L)"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label59.Location = New System.Drawing.Point(40, 11)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(53, 12)
        Me.Label59.TabIndex = 17
        Me.Label59.Text = "开奖期号"
        '
        'TabControl2
        '
        Me.TabControl2.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Controls.Add(Me.TabPage32)
        Me.TabControl2.Controls.Add(Me.TabPage33)
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Controls.Add(Me.TabPage40)
        Me.TabControl2.Location = New System.Drawing.Point(12, 44)
        Me.TabControl2.Multiline = True
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(852, 630)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Panel59)
        Me.TabPage9.Controls.Add(Me.Panel60)
        Me.TabPage9.Controls.Add(Me.Panel56)
        Me.TabPage9.Controls.Add(Me.Panel57)
        Me.TabPage9.Controls.Add(Me.Panel58)
        Me.TabPage9.Controls.Add(Me.Panel跨度)
        Me.TabPage9.Controls.Add(Me.Panel和尾)
        Me.TabPage9.Controls.Add(Me.GroupBox8)
        Me.TabPage9.Controls.Add(Me.GroupBox1)
        Me.TabPage9.Controls.Add(Me.GroupBox52)
        Me.TabPage9.Controls.Add(Me.GroupBox13)
        Me.TabPage9.Location = New System.Drawing.Point(4, 49)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(844, 577)
        Me.TabPage9.TabIndex = 2
        Me.TabPage9.Text = "双胆定位"
        '
        'Panel59
        '
        Me.Panel59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel59.Controls.Add(Me.CheckBox10)
        Me.Panel59.Controls.Add(Me.RadioButton11)
        Me.Panel59.Controls.Add(Me.RadioButton12)
        Me.Panel59.Controls.Add(Me.TextBox10)
        Me.Panel59.Controls.Add(Me.Label434)
        Me.Panel59.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel59.Location = New System.Drawing.Point(410, 327)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(388, 30)
        Me.Panel59.TabIndex = 62
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Checked = True
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CheckBox10.Location = New System.Drawing.Point(292, 6)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox10.TabIndex = 12
        Me.CheckBox10.Text = "同号"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Checked = True
        Me.RadioButton11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton11.Location = New System.Drawing.Point(234, 6)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton11.TabIndex = 11
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "差"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton12.Location = New System.Drawing.Point(191, 6)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton12.TabIndex = 10
        Me.RadioButton12.Text = "和"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(103, 3)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(77, 21)
        Me.TextBox10.TabIndex = 1
        '
        'Label434
        '
        Me.Label434.AutoSize = True
    End Sub

End Class
