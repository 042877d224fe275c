Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Plan tab state (预测本期计划, 重置计划, 上期计划兑奖). 周期开始 is the dgv奖号 row count when the
    ' running plan started (0 = no plan running); 周期结束 is its last row count.
    Friend 上期结果 As String = ""
    Friend 周期开始 As Integer
    Friend 周期结束 As Integer
    Friend 中出次数 As Integer

    ''' <summary>
    ''' Loads the draw file named in TextBox175 into dgv奖号: one draw a line, the issue number then
    ''' the digits. After a drop it loads once; with auto-refresh (CheckBox165) it reloads each tick
    ''' the file has changed since 更新时间点. A new draw scores the running plan.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' A drop sets the interval to 1 for an immediate load; back to the designer's 10 s.
        Timer1.Interval = 10000
        Try
            If Not (CheckBox165.Checked AndAlso Updater.彩票名称.Contains("低频PK10")) Then
                Timer1.Stop()
            ElseIf dgv奖号.RowCount > 0 AndAlso File.GetLastWriteTime(TextBox175.Text) < 更新时间点 Then
                Exit Sub
            End If
            更新时间点 = Now
            Dim 行() As String = My.Computer.FileSystem.ReadAllText(TextBox175.Text, System.Text.Encoding.Default).Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            dgv奖号.Rows.Clear()
            For i As Integer = 0 To 行.Length - 1
                Dim 数字() As String = 返回数字数组不排序(False, 行(i), " ")
                ' Column 0 the issue number, column 1 the draw's digits as one string.
                If 数字.Length > 1 Then dgv奖号.Rows.Add(数字(0), Join(数字.Skip(1).ToArray, ""))
            Next
            上期计划兑奖()
        Catch ex As Exception
            Beep()
        End Try
    End Sub

    ''' <summary>
    ''' Scores the running plan (上期结果, the numbers of TextBox146) against the newest draw. A hit
    ''' counts in 中出次数; a hit or the plan's last issue ends the plan.
    ''' </summary>
    Private Sub 上期计划兑奖()
        If 周期开始 = 0 OrElse dgv奖号.RowCount <= 周期开始 Then Exit Sub
        Dim 计划类型 As String
        If RadioButton1.Checked Then
            计划类型 = ComboBox26.Text + 数据尾部.Text
        Else
            计划类型 = 数据尾部.Text
        End If
        Dim 本期结果 As String = dgv奖号.Item(1, dgv奖号.RowCount - 1).Value.ToString
        ' testresult looks the draw's positions up among the plan's lines.
        If testresult(计划类型, 本期结果, Join(返回数字数组(False, 上期结果, " "), vbLf)) Then
            中出次数 += 1
            周期开始 = 0
        ElseIf dgv奖号.RowCount > 周期结束 Then
            周期开始 = 0
        End If
    End Sub

    Private Sub Button196_Click(sender As Object, e As EventArgs) Handles Button196.Click
        With dgv奖号
            ' The selected rows are taken first: removing a row can change the selection.
            For Each r As DataGridViewRow In .SelectedRows.Cast(Of DataGridViewRow).ToList
                .Rows.Remove(r)
            Next
        End With
    End Sub

    ' 「从工具拷入」 beside dgv交集工具: the statistics form reads that grid's draw rows.
    Private Sub Button441_Click(sender As Object, e As EventArgs) Handles Button441.Click
        大底参数统计.Show()
    End Sub

    Private Sub Button201_Click(sender As Object, e As EventArgs) Handles Button201.Click
        With dgv奖号
            ' Keeps the selected rows only.
            For i As Integer = .RowCount - 1 To 0 Step -1
                If Not .Rows(i).Selected Then .Rows.RemoveAt(i)
            Next
        End With
    End Sub

End Class
