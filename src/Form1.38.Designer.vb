Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents 软件教程ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button419 As System.Windows.Forms.Button
    Friend WithEvents Button426 As System.Windows.Forms.Button
    Friend WithEvents Button425 As System.Windows.Forms.Button
    Friend WithEvents Button424 As System.Windows.Forms.Button
    Friend WithEvents Button423 As System.Windows.Forms.Button
    Friend WithEvents Button430 As System.Windows.Forms.Button
    Friend WithEvents Button429 As System.Windows.Forms.Button
    Friend WithEvents Button428 As System.Windows.Forms.Button
    Friend WithEvents Button427 As System.Windows.Forms.Button
    Friend WithEvents Button434 As System.Windows.Forms.Button
    Friend WithEvents Button431 As System.Windows.Forms.Button
    Friend WithEvents Button439 As System.Windows.Forms.Button
    Friend WithEvents Button440 As System.Windows.Forms.Button
    Friend WithEvents Button437 As System.Windows.Forms.Button
    Friend WithEvents Button438 As System.Windows.Forms.Button
    Friend WithEvents Button435 As System.Windows.Forms.Button
    Friend WithEvents Button436 As System.Windows.Forms.Button
    Friend WithEvents Button441 As System.Windows.Forms.Button
    Friend WithEvents CheckBox144 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox145 As System.Windows.Forms.CheckBox
    Friend WithEvents Button443 As System.Windows.Forms.Button
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents TabPage32 As System.Windows.Forms.TabPage
    Friend WithEvents Button444 As System.Windows.Forms.Button
    Friend WithEvents GroupBox136 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox146 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox135 As System.Windows.Forms.GroupBox
    Friend WithEvents MainDataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents QQ_Button1 As System.Windows.Forms.Button
    Friend WithEvents QQ_Button2 As System.Windows.Forms.Button
    Friend WithEvents Label538 As System.Windows.Forms.Label
    Friend WithEvents QQ_Button3 As System.Windows.Forms.Button

End Class
