' Keeps a rolling history of plan entries and runs a condition filter over number lists. 预测本期计划
' reads its settings from text boxes and the last row of dgv奖号 and stores entries in lst计划历史. It
' shares 周期开始, 上期结果 and 中出次数 with 重置计划 and writes a summary into TextBox141. It runs on every
' change to TextBox146, so the buttons that fill that box from the clipboard, TextBox50 or
' TextBox29 all rebuild the plan. 条件检测 checks each row of dgv条件提取 against recent draws through
' 公式检验, and the rows that pass can be copied or pushed into dgv交集工具.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Builds the newest plan entry and rewrites TextBox141 as the history, a separator, statistics
    ''' when there are at least two entries, a second separator and the optional TextBox147 trailer.
    ''' </summary>
    Private Sub 预测本期计划()

        Dim 自动奖号 As String() = {}

        Dim lstResult As New List(Of String)
        Dim lstResultnew As New List(Of String)

        With Me

            Dim 计划类型 As String
            If RadioButton1.Checked Then
                计划类型 = ComboBox26.Text + 数据尾部.Text
            Else
                计划类型 = 数据尾部.Text
            End If

            Dim 包含码 As String = TextBox140.Text

            Dim 排除码 As String = TextBox145.Text

            Dim 前码 As String = TextBox144.Text

            Dim 后码 As String = TextBox143.Text

            Dim 计划期数 As Integer = Convert.ToInt32(NumericUpDown297.Value)

            Dim 结果输出区 As TextBox = TextBox141

            Dim 检验奖号 As String = TextBox146.Text

            Dim 检验号码数 As Integer = 返回数字数组(False, 检验奖号, " ").Length
            ' Returns before any shared state changes when TextBox146 yields no numbers.
            If 检验号码数 = 0 Then Exit Sub

            Dim 本期结果 As String = dgv奖号.Item(1, dgv奖号.RowCount - 1).Value.ToString

            ' 周期开始 is zero only before the first run or reset; after that, a row count that
            ' differs from it marks a new draw.
            If 周期开始 = 0 Then
                周期开始 = dgv奖号.RowCount
            ElseIf 周期开始 <> dgv奖号.RowCount Then '新的一期


                ' Identical numbers in a new draw leave the history untouched, and 上期结果 is not
                ' reassigned.
                If 上期结果 = 检验奖号 Then Exit Sub '奖号重复时不再更新

                If lst计划历史.Count > 0 Then '上期是否加方框
                    ' Cuts the previous entry back to its text before the first ")" and re-adds
                    ' ")", which drops anything after that point.
                    lst计划历史(lst计划历史.Count - 1) = lst计划历史(lst计划历史.Count - 1).Split(")")(0) + ")"
                End If

            End If
            上期结果 = 检验奖号

            周期结束 = 周期开始 + 计划期数 - 1

            Dim 期号 As String = dgv奖号(0, dgv奖号.RowCount - 1).Value.ToString


            期号 = Microsoft.VisualBasic.Right(Updater.求下期期号(期号), 3) & " 庄 " & Microsoft.VisualBasic.Right(Updater.求下N期号(期号, 计划期数), 3) & ":" & 包含码 & 计划类型 & 检验号码数 & "个 " & 1 & "位推" & 后码 & ")</font>"


            If lst计划历史.Count = 0 Then
                lst计划历史.Add(期号)
            Else
                ' Compares the period range before the first ":", so an edit within the same
                ' period replaces the last entry rather than appending a new one.
                If lst计划历史.Last.Split(":")(0) = 期号.Split(":")(0) Then
                    lst计划历史(lst计划历史.Count - 1) = 期号
                Else
                    lst计划历史.Add(期号)
                End If

            End If

            ' Works on a copy so that trimming for display never shortens lst计划历史 itself.
            lstResult = New List(Of String)(lst计划历史)

            If CheckBox147.Checked Then

                ' Keeps only the last NumericUpDown298.Value entries, removing from the end
                ' backwards so indexes stay valid: with 10 entries and a value of 3, N runs from 6
                ' to 0 and leaves 3. When the value is at least the count, the loop does not run.
                For N As Integer = lstResult.Count - NumericUpDown298.Value - 1 To 0 Step -1
                    lstResult.RemoveAt(N)
                Next
            End If

            For N = 0 To lstResult.Count - 1
                lstResultnew.Add(lstResult(N))
            Next

            lstResultnew.Add(StrDup(20, "/ ") + ")</font>")

            ' The denominator is Count - 1, so one entry would divide by zero; with 4 entries and
            ' 中出次数 = 2 the rate is 2/3, shown as 66.67%. 中出次数 is only read here, never increased.
            If lstResult.Count > 1 Then
                lstResultnew.Add("共计:" + CStr(lstResult.Count - 1) + "期")
                lstResultnew.Add("中出:" + CStr(中出次数) + "期")
                lstResultnew.Add("未中:" + CStr(lstResult.Count - 1 - 中出次数) + "期")
                lstResultnew.Add("中率:" + Format(中出次数 / (lstResult.Count - 1), "0.00%") + ")</font>")
            End If

            lstResultnew.Add(StrDup(20, "/ ") + ")</font>")

            If TextBox147.Text <> "" Then
                lstResultnew.Add(TextBox147.Text + ")</font>")
            End If
            结果输出区.Text = Join(lstResultnew.ToArray, "")


            ' Errors from moving the caret to the end of the text are ignored.
            Try

                ' ---将游标移到文本尾部，并且滚到这里VB写法1---
                结果输出区.SelectionStart = 结果输出区.Text.Length - 1
                结果输出区.ScrollToCaret()

            Catch ex As Exception

            End Try

        End With

    End Sub
    ''' <summary>
    ''' Splits 本期结果 on line feeds, discarding empty lines, and returns True only when 按位取号1's result
    ''' equals one whole line.
    ''' </summary>
    Private Function testresult(ByVal 计划类型 As String, ByVal 检验奖号 As String, ByVal 本期结果 As String) As Boolean
        Dim 计划号码 As Integer = 0
        Dim 虎打法 As String() = 本期结果.Split(New String() {ChrW(10)}, StringSplitOptions.RemoveEmptyEntries)

        If 虎打法.Contains(按位取号1(检验奖号, 计划类型)) Then
            testresult = True
        Else
            testresult = False
        End If


    End Function


    Private Sub Button447_Click(sender As Object, e As EventArgs) Handles Button447.Click
        Try
            My.Computer.Clipboard.SetText(TextBox146.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button448_Click(sender As Object, e As EventArgs) Handles Button448.Click
        Try
            ' Setting TextBox146 raises its TextChanged handler, so the plan is rebuilt before the
            ' caption count is updated.
            TextBox146.Text = My.Computer.Clipboard.GetText
            GroupBox136.Text = "共" + CStr(返回数字数组(False, TextBox146.Text, " ").Length) + "个奖号"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Setting 周期开始 to the current row count makes the next run treat the current draw as the same
    ''' period; clearing TextBox146 raises its TextChanged handler and runs 预测本期计划 again.
    ''' </summary>
    Private Sub 重置计划()
        lst计划历史.Clear()
        中出次数 = 0
        上期结果 = ""

        周期开始 = dgv奖号.RowCount
        TextBox141.Clear()
        TextBox146.Clear()
    End Sub
    Private Sub Button449_Click(sender As Object, e As EventArgs) Handles Button449.Click
        If MsgBox("确定重置计划吗？", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        重置计划()


    End Sub

    Private Sub Button450_Click(sender As Object, e As EventArgs) Handles Button450.Click
        Try
            ' Copying into TextBox146 rebuilds the plan; any failure only beeps.
            TextBox146.Text = TextBox50.Text
            GroupBox136.Text = "共" + CStr(返回数字数组(False, TextBox146.Text, " ").Length) + "个奖号"
            TabControl2.SelectedTab = TabPage32
        Catch ex As Exception
            Beep()
        End Try
    End Sub


    Private Sub Button452_Click(sender As Object, e As EventArgs) Handles Button452.Click
        上期计划兑奖()
    End Sub


    ''' <summary>
    ''' Has no Handles clause, so this declaration binds it to no event.
    ''' </summary>
    Private Sub RadioButton143_CheckedChanged(sender As Object, e As EventArgs)
        重置计划()
    End Sub

    Private Sub Button42_Click_1(sender As Object, e As EventArgs) Handles Button42.Click


        Try
            Dim txtt As String = My.Computer.Clipboard.GetText
            ' Each element returned becomes one row, numbered from the current RowCount + 1 so
            ' that appended rows continue the sequence.
            Dim 转换序列 As String() = 返回数字数组不排序(CheckBox239.Checked, txtt, ComboBox74.Text)
            With Me.dgv条件提取
                ' CheckBox151 replaces the existing rows instead of appending to them.
                If CheckBox151.Checked Then .Rows.Clear()
                For i As Integer = 0 To 转换序列.Length - 1
                    .Rows.Add(.RowCount + 1, 转换序列(i))
                Next

                GroupBox138.Text = "共" + CStr(.RowCount)

                ' On an empty grid the index is -1 and throws, which the outer Catch silently
                ' absorbs.
                .FirstDisplayedScrollingRowIndex = .RowCount - 1

            End With

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button446_Click_1(sender As Object, e As EventArgs) Handles Button446.Click
        条件检测()

    End Sub
    ''' <summary>
    ''' Keeps each condition row whose results over the last 条件检测次数 draws meet the selected rule and
    ''' lists it in dgv提取结果.
    ''' </summary>
    Private Sub 条件检测()
        Dim 提取号码 As New List(Of String)
        Dim 错码间隔 As New List(Of Integer)
        Dim 当前期遗漏 As Integer
        Dim 条件检测次数 As Integer

        ' The window length comes from the active mode: RadioButton145 for all hits,
        ' RadioButton146 for all misses, and otherwise NumericUpDown370 for the hit-rate range.
        If Me.RadioButton145.Checked Then
            条件检测次数 = Convert.ToInt32(NumericUpDown301.Value)
        Else
            If Me.RadioButton146.Checked Then
                条件检测次数 = Convert.ToInt32(NumericUpDown302.Value)
            Else
                条件检测次数 = Convert.ToInt32(NumericUpDown370.Value)
            End If
        End If


        Dim 特符 As String = ComboBox74.Text

        Dim 跨度模式 As Boolean
        Dim 包含重号 As Boolean
        Dim 跨度数字 As String

        ' For 加减, 乘积 and 百十, 跨度模式 and 包含重号 stay False; any other text sets 跨度模式 True and takes
        ' 包含重号 from CheckBox227, and 跨度数字 is the same text in both cases.
        Select Case 特符

            Case "加减", "乘积", "百十"
                跨度数字 = ComboBox74.Text
            Case Else
                跨度数字 = ComboBox74.Text
                包含重号 = Me.CheckBox227.Checked
                跨度模式 = True

        End Select


        Dim 复数位数 As String = ComboBox75.Text


        With dgv条件提取


            提取号码.Clear()
            dgv提取结果.Rows.Clear()
            Dim 号码提取数量 As Integer = 0

            For m = 0 To .RowCount - 1

                Dim 条件号 As String = .Item(1, m).Value.ToString

                Dim 未找到次数 As Integer = 0
                Dim 找到次数 As Integer = 0

                Dim 实际号码 As String
                Dim 过滤中出次数 As Integer = 0

                ' Checks the last 条件检测次数 draws, or all of them if there are fewer. 找到次数 and 未找到次数
                ' reset on the opposite outcome, so after the loop they hold the length of the trailing streak.
                For k = Math.Max(0, dgv奖号.RowCount - 条件检测次数) To dgv奖号.RowCount - 1

                    实际号码 = dgv奖号.Rows(k).Cells(1).Value.ToString

                    If 公式检验(跨度数字, 实际号码, 条件号, 复数位数, 跨度模式, 包含重号) = False Then
                        未找到次数 += 1
                        找到次数 = 0

                    Else
                        找到次数 += 1
                        未找到次数 = 0
                        过滤中出次数 += 1
                    End If

                Next
                ' An all-hit or all-miss streak must equal the window length, so with fewer draws
                ' than the window no row passes. The rate always divides by the window length: 13
                ' hits in a window of 20 gives 65, which is kept for a range of 60 to 70.
                If Me.RadioButton145.Checked AndAlso 找到次数 = 条件检测次数 Then
                ElseIf RadioButton146.Checked AndAlso 未找到次数 = 条件检测次数 Then


                ElseIf RadioButton170.Checked AndAlso 过滤中出次数 * 100 / 条件检测次数 >= Convert.ToDouble(NumericUpDown368.Value) AndAlso 过滤中出次数 * 100 / 条件检测次数 <= Convert.ToDouble(NumericUpDown369.Value) Then

                Else
                    Continue For

                End If

                ' Numbers the kept rows 1, 2, 3 and so on in dgv提取结果.
                dgv提取结果.Rows.Add(dgv提取结果.RowCount + 1, 条件号)

            Next
            GroupBox139.Text = "共" + CStr(dgv提取结果.RowCount)

            ' Scrolling fails on an empty result grid, and the error is ignored.
            Try
                dgv提取结果.FirstDisplayedScrollingRowIndex = dgv提取结果.RowCount - 1

            Catch ex As Exception

            End Try
        End With



    End Sub


    Private Sub Button454_Click(sender As Object, e As EventArgs) Handles Button454.Click
        dgv条件提取.Rows.Clear()
        dgv提取结果.Rows.Clear()
        GroupBox138.Text = "条件奖号"
        GroupBox139.Text = "结果"
    End Sub

    Private Sub ComboBox74_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox74.SelectedIndexChanged

        Select Case ComboBox74.Text

            ' These modes take no value from ComboBox75, so it is disabled for them.
            Case "加减", "乘积", "百十", "百个", "百乘十", "千万", "前跨", "后跨"

                ComboBox75.Enabled = False


            Case Else

                ComboBox75.Enabled = True
        End Select


        Select Case ComboBox74.Text

            Case "后跨"
                Me.Button145.Visible = True

            Case Else
                Me.Button145.Visible = True
        End Select




    End Sub

    Private Sub Button455_Click(sender As Object, e As EventArgs) Handles Button455.Click
        With Me.dgv交集工具
            ' 粘贴大底数 resets only when the grid is cleared, so appended rows keep numbering on from
            ' earlier pastes.
            If CheckBox152.Checked Then dgv交集工具.Rows.Clear() : 粘贴大底数 = 0
            For i As Integer = 0 To dgv提取结果.RowCount - 1
                Dim 奖号 As String = dgv提取结果.Item(1, i).Value.ToString

                ' Split with no arguments breaks the row text on whitespace.
                Dim 奖号数组 As String() = 奖号.Split()
                If 免费版 Then
                    ' In the free version the check runs before each add, so at most 5 rows can
                    ' exist and the rest of the loop is abandoned.
                    If .RowCount >= 5 Then
                        MsgBox("免费版只允许操作5组奖号")
                        Exit Sub
                    End If
                End If

                粘贴大底数 += 1
                If CheckBox226.Checked Then
                    ' With CheckBox226 on, a row is flagged red when no number in it equals the
                    ' TextBox41 text exactly.
                    If 奖号数组.Contains(TextBox41.Text) Then
                        .Rows.Add("", "", .RowCount + 1, "第" + CStr(粘贴大底数), Join(奖号数组, "   "), 奖号数组.Length, "")
                    Else
                        .Rows.Add("", "", .RowCount + 1, "第" + CStr(粘贴大底数), Join(奖号数组, "   "), 奖号数组.Length, "不含杀码")
                        .Rows(.RowCount - 1).DefaultCellStyle.BackColor = Color.Red
                    End If
                Else
                    .Rows.Add("", "", .RowCount + 1, "第" + CStr(粘贴大底数), Join(奖号数组, "   "), 奖号数组.Length, "")
                End If


            Next
            TabControl2.SelectedTab = TabPage3
        End With

    End Sub

    Private Sub Button456_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button457_Click(sender As Object, e As EventArgs) Handles Button457.Click
        Try
            TextBox146.Text = TextBox29.Text
            GroupBox136.Text = "共" + CStr(返回数字数组(False, TextBox146.Text, " ").Length) + "个奖号"
            TabControl2.SelectedTab = TabPage32
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button453_Click(sender As Object, e As EventArgs) Handles Button453.Click
        Dim 内容 As New List(Of String)
        With dgv提取结果
            ' Commits any pending cell edit so that the copied text matches what is shown.
            .EndEdit()
            For i = 0 To .RowCount - 1
                内容.Add(.Rows(i).Cells(1).Value.ToString)
            Next
        End With

        Try
            ' Joins every value with ")</font>" as the separator; clipboard errors are ignored.
            My.Computer.Clipboard.SetText(Join(内容.ToArray, ")</font>"))
            Exit Sub
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button456_Click_1(sender As Object, e As EventArgs) Handles Button456.Click
        Dim 内容 As New List(Of String)
        With dgv提取结果
            .EndEdit()
            For i = 0 To .RowCount - 1
                ' Only selected rows are copied, in grid order and not in the order they were
                ' selected.
                If .Rows(i).Selected Then 内容.Add(.Rows(i).Cells(1).Value.ToString)
            Next
        End With

        Try
            My.Computer.Clipboard.SetText(Join(内容.ToArray, ")</font>"))
            Exit Sub
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Every change to TextBox146, whether typed, pasted or cleared by 重置计划, rebuilds the plan
    ''' output.
    ''' </summary>
    Private Sub TextBox146_TextChanged(sender As Object, e As EventArgs) Handles TextBox146.TextChanged
        With GroupBox133
            预测本期计划()

        End With
    End Sub
End Class
