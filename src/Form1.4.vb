' Declares a batch of the form's controls and runs the two-step shutdown of the main window.
' FormClosing fires first and asks the user to confirm with an OK/Cancel box. Only if that close
' goes ahead does FormClosed run. FormClosed saves the form's state and data, then ends the whole
' process.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets Handles clauses elsewhere in Form1 bind to these controls' events;
    ''' declaring a control here without it would leave such handlers unattached.
    ''' </summary>
    Friend WithEvents TextBox175 As System.Windows.Forms.TextBox
    Friend WithEvents Label671 As System.Windows.Forms.Label
    Friend WithEvents RadioButton173 As System.Windows.Forms.RadioButton
    Friend WithEvents Button584 As System.Windows.Forms.Button
    Friend WithEvents Button145 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog6 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button588 As System.Windows.Forms.Button
    Friend WithEvents Button592 As System.Windows.Forms.Button
    Friend WithEvents Button589 As System.Windows.Forms.Button
    Friend WithEvents Button590 As System.Windows.Forms.Button
    Friend WithEvents GroupBox167 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox177 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox166 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox176 As System.Windows.Forms.TextBox
    Friend WithEvents Button585 As System.Windows.Forms.Button
    Friend WithEvents Button593 As System.Windows.Forms.Button
    Friend WithEvents CheckBox239 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown70 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label674 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown71 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabControl7 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage24 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage25 As System.Windows.Forms.TabPage
    Friend WithEvents NumericUpDown373 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label675 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown374 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button146 As System.Windows.Forms.Button
    Friend WithEvents Button147 As System.Windows.Forms.Button
    Friend WithEvents Button148 As System.Windows.Forms.Button
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents Button596 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn126 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn127 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn128 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn129 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column39 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' The save path is joined from the application's startup folder, two string-table entries and
    ''' the current value of 星数, so each 星数 value gets its own file. 保存条件 runs before 保存数据.
    ''' </summary>
    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        保存条件(Me, Application.StartupPath & StringResources.StringTable.GetString(63436) & 星数 & StringResources.StringTable.GetString(63442), False)
        保存数据()
        ' Exit(0) ends the process at once with exit code 0, so it must stay after both save
        ' calls; any code placed after it, or other windows and threads, never get to finish.
        Environment.Exit(0)
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' MsgBox blocks until the user answers. Any answer other than Cancel lets the close
            ' continue. If showing the box throws, the empty Catch swallows it and the form closes
            ' as if OK was chosen.
            If MsgBox(StringResources.StringTable.GetString(63460), MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                ' Setting Cancel stops the close, so FormClosed and its saves do not run.
                e.Cancel = True
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
