Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents Button99 As System.Windows.Forms.Button
    Friend WithEvents Button144 As System.Windows.Forms.Button
    Friend WithEvents Button117 As System.Windows.Forms.Button
    Friend WithEvents Button116 As System.Windows.Forms.Button
    Friend WithEvents Label439 As System.Windows.Forms.Label
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox226 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage40 As System.Windows.Forms.TabPage
    Friend WithEvents Button583 As System.Windows.Forms.Button
    Friend WithEvents Button581 As System.Windows.Forms.Button
    Friend WithEvents RadioButton172 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton171 As System.Windows.Forms.RadioButton
    Friend WithEvents Label673 As System.Windows.Forms.Label
    Friend WithEvents ComboBox103 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox237 As System.Windows.Forms.CheckBox
    Friend WithEvents Button582 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown大底走势统计期数 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label670 As System.Windows.Forms.Label
    Friend WithEvents GroupBox165 As System.Windows.Forms.GroupBox
    Friend WithEvents dgv大底走势 As System.Windows.Forms.DataGridView
    Friend WithEvents Button578 As System.Windows.Forms.Button
    Friend WithEvents Button579 As System.Windows.Forms.Button
    Friend WithEvents Button580 As System.Windows.Forms.Button
    Friend WithEvents GroupBox164 As System.Windows.Forms.GroupBox
    Friend WithEvents dgv大底走势导入 As System.Windows.Forms.DataGridView
    Friend WithEvents OpenFileDialog4 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label672 As System.Windows.Forms.Label
End Class
