''' <summary>
''' Picks group (unordered) 0/1/2-route patterns of three digits, 000 to 222, each digit being a
''' route (the number's value mod 3), smaller routes first.
''' </summary>
Public Class 快速输入组选012路

    ' The box OK writes to; set by the caller.
    Friend tb As TextBox

    ' The default instance is reused, so each opening starts with no box ticked.
    Private Sub 快速输入组选012路_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Return
        For Each ck As CheckBox In GroupBox1.Controls
            ck.Checked = False
        Next
    End Sub

    ''' <summary>
    ''' Replaces tb's text with the ticked patterns, comma separated ("012,111").
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim lst As New List(Of String)
        For Each ck As CheckBox In GroupBox1.Controls
            If ck.Checked Then lst.Add(ck.Text)
        Next
        tb.Text = Join(lst.ToArray, ",")
    End Sub
End Class
