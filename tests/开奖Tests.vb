Imports System.Reflection

Public Class 开奖Tests
    ''' <summary>
    ''' Three draws, each an issue and its digits separated by a space and ended by CRLF, so 追加 can
    ''' add a fourth line in the same form; the plan tests expect lines starting "004", one past the
    ''' last issue here.
    ''' </summary>
    Private Shared ReadOnly 三期 As String = "2024001 12345" & vbCrLf & "2024002 23456" & vbCrLf & "2024003 34567" & vbCrLf

    ' A temp .txt draw file (Dispose deletes it).
    Private Class 开奖文件
        Implements IDisposable
        ''' <summary>
        ''' Each instance gets a new GUID name in the temp folder, so tests running one after
        ''' another do not share a draw file.
        ''' </summary>
        Public ReadOnly 路径 As String = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString & ".txt")
        Public Sub New(内容 As String)
            ' WriteAllText creates or overwrites the file, so it exists with exactly 内容 before any
            ' drop.
            File.WriteAllText(路径, 内容)
        End Sub
        Public Sub 追加(行 As String)
            ' The CRLF keeps each appended draw on its own line, so the next load sees it as a new
            ' last row.
            File.AppendAllText(路径, 行 & vbCrLf)
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            ' File.Delete does not throw when the file is already gone, so disposing after a
            ' failed assertion still finishes quietly.
            File.Delete(路径)
        End Sub
    End Class

    ' Drops the file on TextBox175 through its own OnDragDrop, as a drag from Explorer does.
    Private Shared Sub 拖入(f As Form1, 路径 As String)
        ' The FileDrop format carries an array of paths, as a drop from Explorer does; here it
        ' holds the single test file.
        Dim d As New DataObject(DataFormats.FileDrop, New String() {路径})
        ' OnDragDrop is Protected on Control, so it is raised by reflection on TextBox175 itself,
        ' and the form's handler for that box runs as for a real drop.
        GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(f.TextBox175, {New DragEventArgs(d, 0, 0, 0, DragDropEffects.All, DragDropEffects.All)})
    End Sub

    ' Lets the timers tick until 条件 holds (2 s at most).
    Private Shared Sub 等到(条件 As Func(Of Boolean))
        ' A wall-clock deadline: if the condition never holds, the loop gives up after about 2 s
        ' and the following assertion reports the failure instead of the test hanging.
        Dim 限 = Now.AddSeconds(2)
        Do Until 条件() OrElse Now > 限
            ' DoEvents handles queued messages, timer ticks among them, on this thread while the
            ' test waits; the short Sleep keeps the loop from spinning.
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ' A drop with RadioButton173 checked, then Timer1's one load.
    Private Shared Sub 载入(f As Form1, 路径 As String)
        ' RadioButton173 must be checked before the drop; the first test shows that a drop without
        ' it only fills in the path.
        f.RadioButton173.Checked = True
        拖入(f, 路径)
        等到(Function() Not f.Timer1.Enabled)
    End Sub

    Private Shared Function 奖号(f As Form1) As String()
        ' Joins column 0 and column 1 with a space, the same form as a line in the draw file, so
        ' results compare directly to the written text.
        Return f.dgv奖号.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value) & " " & CStr(r.Cells(1).Value)).ToArray
    End Function

    <Fact> Public Sub 拖入开奖文件后Timer1载入奖号()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    Using t As New 开奖文件(三期)
                        ' RadioButton173 unchecked: the drop only takes the path.
                        拖入(f, t.路径)
                        ' The drop fills in the path even when nothing is loaded, and Timer1 stays
                        ' off with dgv奖号 empty.
                        Assert.Equal(t.路径, f.TextBox175.Text)
                        Assert.False(f.Timer1.Enabled)
                        Assert.Equal(0, f.dgv奖号.RowCount)
                        载入(f, t.路径)
                        ' After the load the rows follow the file's line order.
                        Assert.Equal({"2024001 12345", "2024002 23456", "2024003 34567"}, 奖号(f))
                        Assert.False(f.Timer1.Enabled)
                        ' Timer1 is off again after the one load, and its Interval is 10000 ms,
                        ' the same value the auto-refresh test checks.
                        Assert.Equal(10000, f.Timer1.Interval)
                    End Using
                End Sub)
    End Sub

    ' The lottery name comes from the 彩票名称 setting of BRITEREL.exe.config: empty, CheckBox165
    ' starts nothing; "低频PK10", Timer1 reloads the draw file.
    <Fact> Public Sub 自动刷新时新一期追加后重新载入()
        ' Opens the config file of the assembly that holds Form1; the 彩票名称 value must be saved
        ' before the second 界面.运行 so that the new form reads it.
        Dim 配置 = Configuration.ConfigurationManager.OpenExeConfiguration(GetType(Form1).Assembly.Location)
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.CheckBox165.Checked = True
                    ' With the setting still empty, ticking CheckBox165 leaves Timer1 off.
                    Assert.False(f.Timer1.Enabled)
                End Sub)
        配置.AppSettings.Settings("彩票名称").Value = "低频PK10"
        配置.Save()
        ' The Finally puts the setting back to "" even if an assertion fails, so later tests start
        ' with an empty name.
        Try
            界面.运行(Sub()
                        Dim f = 界面.主窗体()
                        f.CheckBox165.Checked = True
                        ' With the name set, ticking the box alone starts Timer1, before any file
                        ' has been dropped.
                        Assert.True(f.Timer1.Enabled)
                        Using t As New 开奖文件(三期)
                            f.RadioButton173.Checked = True
                            拖入(f, t.路径)
                            等到(Function() f.dgv奖号.RowCount = 3)
                            ' In this mode Timer1 stays on after the load, unlike the single load
                            ' that 载入 waits for.
                            Assert.True(f.Timer1.Enabled)
                            Assert.Equal(10000, f.Timer1.Interval)
                            ' The file clock is coarser than Now: a new draw comes later than the load.
                            Threading.Thread.Sleep(50)
                            ' The fourth draw is written after the first load, so the reload on
                            ' the next tick must pick up the longer file.
                            t.追加("2024004 45678")
                            ' Stands in for the 10 s wait until the next tick.
                            f.Timer1.Interval = 1
                            等到(Function() f.dgv奖号.RowCount = 4)
                            ' The reload adds the new draw as the last row, giving four.
                            Assert.Equal("2024004 45678", 奖号(f).Last)
                            f.CheckBox165.Checked = False
                            ' Unticking CheckBox165 stops the refresh.
                            Assert.False(f.Timer1.Enabled)
                        End Using
                    End Sub)
        Finally
            配置.AppSettings.Settings("彩票名称").Value = ""
            配置.Save()
        End Try
    End Sub

    ''' <summary>
    ''' StrDup uses only the first character of its string argument, so this is 20 "/" characters
    ''' followed by ")&lt;/font&gt;", the separator the plan text is expected to contain.
    ''' </summary>
    Private Shared ReadOnly 分隔 As String = StrDup(20, "/ ") & ")</font>"

    <Fact> Public Sub 输入号码生成本期计划()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    Using t As New 开奖文件(三期)
                        载入(f, t.路径)
                        f.TabControl2.SelectedTab = f.TabPage32
                        f.数据尾部.Text = "1234"
                        f.TextBox146.Text = "4567 1111"
                        ' Two numbers in TextBox146 give "2个" in the plan line for issue 004; the
                        ' line is followed by two separators.
                        Assert.Equal("004 庄 004:12342个 1位推)</font>" & 分隔 & 分隔, f.TextBox141.Text)
                        ' An edit within the same issue replaces the plan line.
                        f.TextBox146.Text = "4567 1111 2222"
                        ' With three numbers the same issue's line now reads "3个", and no second
                        ' line is added.
                        Assert.Equal("004 庄 004:12343个 1位推)</font>" & 分隔 & 分隔, f.TextBox141.Text)
                        ' Both cycle counters are 3 here, the same as the number of loaded draws.
                        Assert.Equal(3, f.周期开始)
                        Assert.Equal(3, f.周期结束)
                    End Using
                End Sub)
    End Sub

    <Fact> Public Sub 新一期载入后兑奖上期计划()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    Using t As New 开奖文件(三期)
                        载入(f, t.路径)
                        f.TabControl2.SelectedTab = f.TabPage32
                        f.数据尾部.Text = "1234"
                        f.TextBox146.Text = "4567 1111"
                        ' Positions 1234 of 45678 are 4567: a hit.
                        t.追加("2024004 45678")
                        载入(f, t.路径)
                        ' The plan is settled when issue 004 arrives: one hit is counted, and 周期开始
                        ' goes back to 0.
                        Assert.Equal(1, f.中出次数)
                        Assert.Equal(0, f.周期开始)
                        f.TextBox146.Text = "9999 0000"
                        ' 1234 is not in the plan, and the one-issue plan has ended: a miss.
                        t.追加("2024005 12345")
                        载入(f, t.路径)
                        ' The miss on issue 005 leaves the hit count at 1.
                        Assert.Equal(1, f.中出次数)
                        Assert.Equal(0, f.周期开始)
                        f.TextBox146.Text = "1234"
                        ' The summary line covers two issues, one hit and one miss, so the rate is
                        ' 1 / 2 = 50.00%, shown with two decimals.
                        Assert.EndsWith(分隔 & "共计:2期中出:1期未中:1期中率:50.00%)</font>" & 分隔, f.TextBox141.Text)
                    End Using
                End Sub)
    End Sub

    ' Draws in dgv奖号 as a load leaves them, and the TabPage32 plan made on them.
    Private Shared Function 有计划的窗体() As Form1
        Dim f = 界面.主窗体()
        ' Rows are added directly instead of by a load, so these tests need no file and no timer.
        f.dgv奖号.Rows.Add("2024001", "12345")
        f.dgv奖号.Rows.Add("2024002", "23456")
        f.TabControl2.SelectedTab = f.TabPage32
        f.数据尾部.Text = "1234"
        f.TextBox146.Text = "4567 1111"
        Return f
    End Function

    <Fact> Public Sub 复制粘贴计划号码()
        界面.运行(Sub()
                    Dim f = 有计划的窗体()
                    f.Button447.PerformClick()
                    ' Button447 copies TextBox146's plan numbers to the clipboard as they stand.
                    Assert.Equal("4567 1111", Clipboard.GetText)
                    Clipboard.SetText("1234 5678 9012")
                    f.Button448.PerformClick()
                    Assert.Equal("1234 5678 9012", f.TextBox146.Text)
                    ' After Button448 pastes, the group caption counts the three space-separated
                    ' numbers.
                    Assert.Equal("共3个奖号", f.GroupBox136.Text)
                End Sub)
    End Sub

    <Fact> Public Sub 确认后重置计划()
        界面.运行(Sub()
                    Dim f = 有计划的窗体()
                    Dim 计划 = f.TextBox141.Text
                    界面.确认 = False
                    f.Button449.PerformClick()
                    ' Answering No to the confirmation leaves the plan text unchanged.
                    Assert.Equal(计划, f.TextBox141.Text)
                    界面.确认 = True
                    f.Button449.PerformClick()
                    ' Both clicks showed the same question, so the prompt comes before the answer
                    ' is known.
                    Assert.Equal({"确定重置计划吗？", "确定重置计划吗？"}, 界面.消息)
                    Assert.Equal("", f.TextBox141.Text)
                    Assert.Equal("", f.TextBox146.Text)
                    ' After the reset 周期开始 is 2, the number of draws in dgv奖号.
                    Assert.Equal(2, f.周期开始)
                End Sub)
    End Sub

    <Fact> Public Sub 复制计划和最新奖号()
        界面.运行(Sub()
                    Dim f = 有计划的窗体()
                    f.Button458.PerformClick()
                    ' The labels around the draw are hidden strings ("").
                    Dim 复制 = f.TextBox141.Text & Environment.NewLine & "202400223456" & Environment.NewLine
                    Assert.Equal(复制, Clipboard.GetText)
                    ' With no plan and no draws there is nothing to copy.
                    f.TextBox141.Clear()
                    f.dgv奖号.Rows.Clear()
                    f.Button458.PerformClick()
                    ' With nothing to copy Button458 leaves the clipboard as it was, so the
                    ' earlier copy is still there.
                    Assert.Equal(复制, Clipboard.GetText)
                End Sub)
    End Sub

    ' Four draws in dgv奖号 on TabPage1, rows 0 and 2 selected.
    Private Shared Function 选中两行的窗体() As Form1
        Dim f = 界面.主窗体()
        f.TabControl2.SelectedTab = f.TabPage1
        For i = 1 To 4
            ' For i = 3 this adds issue "2024003" with digits "3111".
            f.dgv奖号.Rows.Add("202400" & i, i & "111")
        Next
        ' The selection is cleared first so that only rows 0 and 2 end up selected.
        f.dgv奖号.ClearSelection()
        f.dgv奖号.Rows(0).Selected = True
        f.dgv奖号.Rows(2).Selected = True
        Return f
    End Function

    <Fact> Public Sub 删除选中奖号()
        界面.运行(Sub()
                    Dim f = 选中两行的窗体()
                    f.Button196.PerformClick()
                    ' Button196 removes the two selected rows, leaving issues 2 and 4.
                    Assert.Equal({"2024002 2111", "2024004 4111"}, 奖号(f))
                End Sub)
    End Sub

    <Fact> Public Sub 删除未选中奖号()
        界面.运行(Sub()
                    Dim f = 选中两行的窗体()
                    f.Button201.PerformClick()
                    ' Button201 removes the unselected rows instead, leaving issues 1 and 3.
                    Assert.Equal({"2024001 1111", "2024003 3111"}, 奖号(f))
                End Sub)
    End Sub

    <Fact> Public Sub 清空奖号()
        界面.运行(Sub()
                    Dim f = 选中两行的窗体()
                    ' Button202 removes every row, whatever is selected.
                    f.Button202.PerformClick()
                    Assert.Equal(0, f.dgv奖号.RowCount)
                End Sub)
    End Sub
End Class
