''' <summary>
''' Picks sums 0-27 for a Form1 input box. CheckBox1 to CheckBox28 hold 0 to 27 (CheckBox n holds
''' n - 1, as TextBox18_doubleClick finds them); callers hide boxes by those names before ShowDialog.
''' </summary>
Public Class 快速输入和值

    ' The box OK writes to; set by the caller.
    Friend tb As TextBox

    ' The default instance is reused, so each opening starts with no box ticked.
    Private Sub 快速输入和值_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Return
        For Each ck As CheckBox In GroupBox1.Controls
            ck.Checked = False
        Next
    End Sub

    ''' <summary>
    ''' Replaces tb's text with the ticked sums in ascending order, comma separated ("3,10,27").
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim lst As New List(Of String)
        For Each ck As CheckBox In GroupBox1.Controls
            If ck.Checked Then lst.Add(ck.Text)
        Next
        tb.Text = Join(lst.ToArray, ",")
    End Sub
End Class
