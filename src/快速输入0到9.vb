''' <summary>
''' Picks digits 0-9 for a Form1 input box. CheckBox1 to CheckBox10 hold 0 to 9 (CheckBox n holds
''' n - 1); callers hide boxes by those names before ShowDialog.
''' </summary>
Public Class 快速输入0到9

    ' The box OK writes to; set by the caller.
    Friend tb As TextBox

    Private Sub 快速输入0到9_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then 清除勾选(GroupBox1)
    End Sub

    ''' <summary>
    ''' Replaces tb's text with the ticked digits in ascending order, unseparated ("1357"): one
    ''' number for 返回数字 and 返回数字数组, as TextBox55_TextChanged writes TextBox58.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        tb.Text = 勾选文本(GroupBox1, "")
    End Sub
End Class
