Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox138 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox139 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents dgv多组两码积匹配1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button168 As System.Windows.Forms.Button
    Friend WithEvents Button167 As System.Windows.Forms.Button
    Friend WithEvents Button166 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button171 As System.Windows.Forms.Button
    Friend WithEvents Button169 As System.Windows.Forms.Button
    Friend WithEvents Button178 As System.Windows.Forms.Button
    Friend WithEvents Button177 As System.Windows.Forms.Button
    Friend WithEvents Button175 As System.Windows.Forms.Button
    Friend WithEvents Button176 As System.Windows.Forms.Button
    Friend WithEvents Button173 As System.Windows.Forms.Button
    Friend WithEvents Button174 As System.Windows.Forms.Button
    Friend WithEvents Button179 As System.Windows.Forms.Button
    Friend WithEvents Button186 As System.Windows.Forms.Button
    Friend WithEvents Button185 As System.Windows.Forms.Button
    Friend WithEvents Button184 As System.Windows.Forms.Button
    Friend WithEvents Button183 As System.Windows.Forms.Button
    Friend WithEvents Button189 As System.Windows.Forms.Button
    Friend WithEvents Button190 As System.Windows.Forms.Button
    Friend WithEvents Button188 As System.Windows.Forms.Button
End Class
