''' <summary>
''' Picks sums 0-27 for a Form1 input box. CheckBox1 to CheckBox28 hold 0 to 27 (CheckBox n holds
''' n - 1, as TextBox18_doubleClick finds them); callers hide boxes by those names before ShowDialog.
''' </summary>
Public Class 快速输入和值

    ' The box OK writes to; set by the caller.
    Friend tb As TextBox

    Private Sub 快速输入和值_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then 清除勾选(GroupBox1)
    End Sub

    ''' <summary>
    ''' Replaces tb's text with the ticked sums in ascending order, comma separated ("3,10,27").
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        tb.Text = 勾选文本(GroupBox1, ",")
    End Sub
End Class
