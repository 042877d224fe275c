''' <summary>
''' Picks group (unordered) 0/1/2-route patterns of three digits, 000 to 222, each digit being a
''' route (the number's value mod 3), smaller routes first.
''' </summary>
Public Class 快速输入组选012路

    ' The box OK writes to; set by the caller.
    Friend tb As TextBox

    Private Sub 快速输入组选012路_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then 清除勾选(GroupBox1)
    End Sub

    ''' <summary>
    ''' Replaces tb's text with the ticked patterns, comma separated ("012,111").
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        tb.Text = 勾选文本(GroupBox1, ",")
    End Sub
End Class
