''' <summary>
''' Picks two-digit codes (two different digits, smaller first: 01 to 89) for the 多组不定位两码
''' input boxes of Form1.
''' </summary>
Public Class 快速输入不定位两码

    ' The box OK writes to; set by the caller.
    Friend tb As TextBox

    ' The default instance is reused, so each opening starts with no box ticked.
    Private Sub 快速输入不定位两码_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Return
        For Each ck As CheckBox In GroupBox1.Controls
            ck.Checked = False
        Next
    End Sub

    ''' <summary>
    ''' Replaces tb's text with the ticked codes, comma separated ("12,34"); Button165_Click's
    ''' 返回数字数组 reads each code as one number.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim lst As New List(Of String)
        For Each ck As CheckBox In GroupBox1.Controls
            If ck.Checked Then lst.Add(ck.Text)
        Next
        tb.Text = Join(lst.ToArray, ",")
    End Sub
End Class
