''' <summary>
''' What the quick-input dialogs share: each fills its tb from the CheckBoxes of its GroupBox1.
''' </summary>
Friend Module 快速输入
    ' The default instances are reused, so each opening starts with no box ticked.
    Friend Sub 清除勾选(gb As GroupBox)
        For Each ck As CheckBox In gb.Controls
            ck.Checked = False
        Next
    End Sub

    ' The ticked boxes' texts, in the boxes' order (ascending), joined with 分隔.
    Friend Function 勾选文本(gb As GroupBox, 分隔 As String) As String
        Return Join(gb.Controls.Cast(Of CheckBox).Where(Function(ck) ck.Checked).Select(Function(ck) ck.Text).ToArray, 分隔)
    End Function
End Module
