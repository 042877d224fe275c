Partial Class Form1
    Inherits System.Windows.Forms.Form


    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents CheckBox76 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox75 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox97 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox98 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox40 As System.Windows.Forms.ComboBox
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Button140 As System.Windows.Forms.Button
    Friend WithEvents dgv多组两码合差进位 As System.Windows.Forms.DataGridView
    Friend WithEvents Button141 As System.Windows.Forms.Button
    Friend WithEvents Button142 As System.Windows.Forms.Button
    Friend WithEvents Button143 As System.Windows.Forms.Button
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox94 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox95 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox38 As System.Windows.Forms.ComboBox
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Button136 As System.Windows.Forms.Button
    Friend WithEvents dgv多组两码合差不进位 As System.Windows.Forms.DataGridView
    Friend WithEvents Button137 As System.Windows.Forms.Button
    Friend WithEvents Button138 As System.Windows.Forms.Button
    Friend WithEvents Button139 As System.Windows.Forms.Button
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox91 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox92 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox36 As System.Windows.Forms.ComboBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Button132 As System.Windows.Forms.Button
    Friend WithEvents dgv多组两码差进位 As System.Windows.Forms.DataGridView
    Friend WithEvents Button133 As System.Windows.Forms.Button
    Friend WithEvents Button134 As System.Windows.Forms.Button
    Friend WithEvents Button135 As System.Windows.Forms.Button
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox88 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox89 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox34 As System.Windows.Forms.ComboBox
    Friend WithEvents Label153 As System.Windows.Forms.Label
End Class
