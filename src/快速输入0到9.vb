''' <summary>
''' Picks digits 0-9 for a Form1 input box. CheckBox1 to CheckBox10 hold 0 to 9 (CheckBox n holds
''' n - 1); callers hide boxes by those names before ShowDialog.
''' </summary>
Public Class 快速输入0到9

    ' The box OK writes to; set by the caller.
    Friend tb As TextBox

    ' The default instance is reused, so each opening starts with no box ticked.
    Private Sub 快速输入0到9_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Return
        For Each ck As CheckBox In GroupBox1.Controls
            ck.Checked = False
        Next
    End Sub

    ''' <summary>
    ''' Replaces tb's text with the ticked digits in ascending order, unseparated ("1357"): one
    ''' number for 返回数字 and 返回数字数组, as TextBox55_TextChanged writes TextBox58.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim lst As New List(Of String)
        For Each ck As CheckBox In GroupBox1.Controls
            If ck.Checked Then lst.Add(ck.Text)
        Next
        tb.Text = Join(lst.ToArray, "")
    End Sub
End Class
