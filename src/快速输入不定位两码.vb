''' <summary>
''' Picks two-digit codes (two different digits, smaller first: 01 to 89) for the 多组不定位两码
''' input boxes of Form1.
''' </summary>
Public Class 快速输入不定位两码

    ' The box OK writes to; set by the caller.
    Friend tb As TextBox

    Private Sub 快速输入不定位两码_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then 清除勾选(GroupBox1)
    End Sub

    ''' <summary>
    ''' Replaces tb's text with the ticked codes, comma separated ("12,34"); Button165_Click's
    ''' 返回数字数组 reads each code as one number.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        tb.Text = 勾选文本(GroupBox1, ",")
    End Sub
End Class
