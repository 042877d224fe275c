''' <summary>
''' The result boxes' copy / paste / clear / save / send jobs of TabPage5, TabPage1, TabPage33 and
''' TabPage11.
''' </summary>
Public Class 结果Tests

    ' Fills a file dialog's name box with 文件 and presses its Open/Save button.
    Private Shared Function 选文件(文件 As String) As Action(Of Form)
        ' The returned action is meant for 界面.对话框. The 应答 timer hands it to the open modal file
        ' dialog through BeginInvoke and then clears 对话框, so each click that opens a dialog needs
        ' its own assignment first.
        Return Sub(d As Form)
                   ' The name box is the first ComboBox with DropDown style. First throws if there
                   ' is none, and 运行 rethrows that on the test thread as the test's failure.
                   Dim 名 = d.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                   名.Text = 文件
                   ' Either caption is accepted, so one action serves both open and save dialogs.
                   d.Controls.OfType(Of Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
               End Sub
    End Function

    Private Shared Function 临时文件(扩展名 As String) As String
        ' The GUID in "N" form is 32 hex digits with no dashes, so parallel or repeated runs never
        ' share a name; each caller deletes the file in its Finally.
        Return Path.Combine(Path.GetTempPath, "结果Tests_" & Guid.NewGuid.ToString("N") & 扩展名)
    End Function

    Private Shared Function 行(g As DataGridView, i As Integer) As String()
        ' Every cell value goes through CStr, so an integer cell such as 1 compares equal to "1"
        ' in the asserted arrays.
        Return g.Rows(i).Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)).ToArray
    End Function

    <Fact> Public Sub 粘贴到交集值()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    ' The outer and inner tabs are selected first, so the page holding the boxes
                    ' is current, as it is when a user clicks the button.
                    f.TabControl2.SelectedTab = f.TabPage5
                    f.TabControl7.SelectedTab = f.TabPage24
                    ' The clipboard calls work because 运行 executes this on the STA thread.
                    Clipboard.SetText("1234 5678")
                    f.Button153.PerformClick()
                    Assert.Equal("1234 5678", f.TextBox30.Text)
                End Sub)
    End Sub

    <Fact> Public Sub 清空两框()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage5
                    f.TabControl7.SelectedTab = f.TabPage24
                    f.TextBox30.Text = "1234"
                    f.TextBox31.Text = "5678"
                    f.Button156.PerformClick()
                    ' Putting both texts into one array checks both boxes in a single assert.
                    Assert.Equal({"", ""}, {f.TextBox30.Text, f.TextBox31.Text})
                End Sub)
    End Sub

    <Fact> Public Sub 复制与清空尾盘框()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage5
                    f.TabControl7.SelectedTab = f.TabPage25
                    f.TextBox176.Text = "1234"
                    f.TextBox177.Text = "01 02 03 04"
                    ' Seeding the clipboard with "-" means the next assert can only pass if
                    ' Button592 wrote the box text there.
                    Clipboard.SetText("-")
                    f.Button592.PerformClick()
                    Assert.Equal("01 02 03 04", Clipboard.GetText)
                    f.Button147.PerformClick()
                    ' Button147 clears only TextBox176; TextBox177 keeps its text until Button148
                    ' is clicked.
                    Assert.Equal({"", "01 02 03 04"}, {f.TextBox176.Text, f.TextBox177.Text})
                    f.Button148.PerformClick()
                    Assert.Equal("", f.TextBox177.Text)
                End Sub)
    End Sub

    <Fact> Public Sub 复制与保存金码框()
        Dim 文件 = 临时文件(".xtxt")
        Try
            界面.运行(Sub()
                        Dim f = 界面.主窗体()
                        f.TabControl2.SelectedTab = f.TabPage1
                        f.TextBox12.Text = "1234,5678"
                        Clipboard.SetText("-")
                        f.Button91.PerformClick()
                        Assert.Equal("1234,5678", Clipboard.GetText)
                        界面.对话框 = 选文件(文件)
                        f.Button94.PerformClick()
                        ' The saved file holds exactly the box text, with no added line ending.
                        Assert.Equal("1234,5678", File.ReadAllText(文件))
                    End Sub)
        Finally
            If File.Exists(文件) Then File.Delete(文件)
        End Try
    End Sub

    ' No job fills dgv大底分割 here (the split needs the hidden ComboBox27 positions), so its row is put in directly.
    <Fact> Public Sub 金码与分割结果送往他页()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage1
                    ' TextBox146's plan reads the last draw: with none, Button117 stops before its caption.
                    f.dgv奖号.Rows.Add("2024001", "12345")
                    f.TextBox12.Text = "5678,1234"
                    f.Button117.PerformClick()
                    ' Button117 copies the text unchanged, sets GroupBox136's caption and switches
                    ' to TabPage32.
                    Assert.Equal("5678,1234", f.TextBox146.Text)
                    Assert.Equal("一期重用（2码）", f.GroupBox136.Text)
                    Assert.Same(f.TabPage32, f.TabControl2.SelectedTab)

                    f.TabControl2.SelectedTab = f.TabPage1
                    ' A seven-cell row is put in first; with CheckBox172 ticked, the send replaces
                    ' it, so one row remains afterwards.
                    f.dgv交集工具.Rows.Add("x", "", "", "", "9", 1, "")
                    f.CheckBox172.Checked = True
                    f.Button116.PerformClick()
                    Assert.Same(f.TabPage3, f.TabControl2.SelectedTab)
                    Assert.Equal(1, f.dgv交集工具.RowCount)
                    ' "5678,1234" arrives split on the comma, sorted ascending and joined with a
                    ' space, and the sixth cell counts the two numbers.
                    Assert.Equal({"如4浮345", "如4浮345", "1", "第1", "1234 5678", "2", ""}, 行(f.dgv交集工具, 0))
                    ' The row is marked, and the intersection splits its numbers on spaces.
                    f.Button463.PerformClick()
                    Assert.Equal("2", f.TextBox123.Text)

                    f.TabControl2.SelectedTab = f.TabPage1
                    ' With CheckBox172 unticked, the send appends instead: the row is numbered 2
                    ' ("第2"), and "9999,1111" becomes "1111 9999".
                    f.dgv大底分割.Rows.Add("a", "b", "9999,1111", 2)
                    f.CheckBox172.Checked = False
                    f.Button144.PerformClick()
                    Assert.Same(f.TabPage3, f.TabControl2.SelectedTab)
                    Assert.Equal(2, f.dgv交集工具.RowCount)
                    Assert.Equal({"如4浮345", "如4浮345", "2", "第2", "1111 9999", "2", ""}, 行(f.dgv交集工具, 1))
                End Sub)
    End Sub

    ' CheckBox239 unticked: the clipboard is split on ComboBox74's text (its only item is hidden:
    ' "") and white space, in the order found; CheckBox151 clears the grid first.
    <Fact> Public Sub 粘贴条件不排序()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage33
                    ' This old row must vanish, because CheckBox151 clears the grid before
                    ' pasting.
                    f.dgv条件提取.Rows.Add(1, "0000")
                    f.CheckBox239.Checked = False
                    f.CheckBox151.Checked = True
                    ' Both the line break and the space split the text, so three rows come out,
                    ' numbered from 1 and left in their clipboard order.
                    Clipboard.SetText("5678 1234" & vbCrLf & "9999")
                    f.Button42.PerformClick()
                    Assert.Equal(3, f.dgv条件提取.RowCount)
                    Assert.Equal({"1", "5678"}, 行(f.dgv条件提取, 0))
                    Assert.Equal({"2", "1234"}, 行(f.dgv条件提取, 1))
                    Assert.Equal({"3", "9999"}, 行(f.dgv条件提取, 2))
                    ' GroupBox138's caption reports the new row count.
                    Assert.Equal("共3", f.GroupBox138.Text)
                End Sub)
    End Sub

    ' Button145 is shown once ComboBox74's choice changes; each file becomes one sorted row.
    <Fact> Public Sub 导入条件文件()
        Dim 文件 = 临时文件(".txt")
        Try
            File.WriteAllText(文件, "5678 1234" & vbCrLf & "9999")
            界面.运行(Sub()
                        Dim f = 界面.主窗体()
                        f.TabControl2.SelectedTab = f.TabPage33
                        ' Going through -1 makes sure SelectedIndex really changes to 0, so the
                        ' change handler runs even if 0 was already selected.
                        f.ComboBox74.SelectedIndex = -1
                        f.ComboBox74.SelectedIndex = 0
                        Assert.True(f.Button145.Visible)
                        界面.对话框 = 选文件(文件)
                        f.Button145.PerformClick()
                        Assert.Equal(1, f.dgv条件提取.RowCount)
                        ' The three numbers, spread over two lines of the file, end up in one row,
                        ' sorted ascending and space-joined.
                        Assert.Equal({"1", "1234 5678 9999"}, 行(f.dgv条件提取, 0))
                        Assert.Equal("导入文件 总计：1", f.GroupBox138.Text)
                    End Sub)
        Finally
            If File.Exists(文件) Then File.Delete(文件)
        End Try
    End Sub

    <Fact> Public Sub 清空条件与结果()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage33
                    f.dgv条件提取.Rows.Add(1, "1234")
                    f.dgv提取结果.Rows.Add(1, "1234")
                    ' The captions are changed first, so the assert proves Button454 restores the
                    ' default texts.
                    f.GroupBox138.Text = "共1"
                    f.GroupBox139.Text = "共1"
                    f.Button454.PerformClick()
                    Assert.Equal({0, 0}, {f.dgv条件提取.RowCount, f.dgv提取结果.RowCount})
                    Assert.Equal({"条件奖号", "结果"}, {f.GroupBox138.Text, f.GroupBox139.Text})
                End Sub)
    End Sub

    ' All results, the selected ones, and the conditions not among the results (their joiner
    ' ST(64798) is hidden: "").
    <Fact> Public Sub 复制结果()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage33
                    For Each s In {"1234", "5678", "9999"}
                        ' Each new row is numbered RowCount + 1, giving 1, 2, 3.
                        f.dgv提取结果.Rows.Add(f.dgv提取结果.RowCount + 1, s)
                    Next
                    ' "1111" appears twice and "1234" also appears among the results. This shows
                    ' later that duplicates are kept and that conditions already in the results
                    ' are left out.
                    For Each s In {"1234", "1111", "2222", "1111"}
                        f.dgv条件提取.Rows.Add(f.dgv条件提取.RowCount + 1, s)
                    Next
                    f.Button453.PerformClick()
                    ' The items are joined by ")</font>", in row order, with nothing after the
                    ' last one.
                    Assert.Equal("1234)</font>5678)</font>9999", Clipboard.GetText)
                    f.dgv提取结果.ClearSelection()
                    f.dgv提取结果.Rows(0).Selected = True
                    f.dgv提取结果.Rows(2).Selected = True
                    f.Button456.PerformClick()
                    ' Only rows 0 and 2 are selected, so 5678 is dropped and the order stays that
                    ' of the rows.
                    Assert.Equal("1234)</font>9999", Clipboard.GetText)
                    f.Button464.PerformClick()
                    Assert.Equal("111122221111", Clipboard.GetText)
                    ' No condition missing from the results: nothing to copy.
                    f.dgv条件提取.Rows.Clear()
                    f.Button464.PerformClick()
                    Assert.Equal("111122221111", Clipboard.GetText)
                End Sub)
    End Sub

    <Fact> Public Sub 结果送交集工具()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage33
                    f.dgv交集工具.Rows.Add("x", "", "", "", "9", 1, "")
                    f.dgv提取结果.Rows.Add(1, "1234 5678")
                    ' CheckBox152 makes the send replace the existing row. Here the numbers are
                    ' joined by three spaces, and both leading cells are empty.
                    f.CheckBox152.Checked = True
                    f.Button455.PerformClick()
                    Assert.Same(f.TabPage3, f.TabControl2.SelectedTab)
                    Assert.Equal(1, f.dgv交集工具.RowCount)
                    Assert.Equal({"", "", "1", "第1", "1234   5678", "2", ""}, 行(f.dgv交集工具, 0))
                End Sub)
    End Sub

    <Fact> Public Sub 结果送走势页()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage33
                    ' CheckBox25 replaces this pre-existing row.
                    f.dgv大底走势导入.Rows.Add(1, "a", "9", 1)
                    f.dgv提取结果.Rows.Add(1, "5678 1234")
                    f.CheckBox25.Checked = True
                    ' The clipboard holds other text, so the assert shows the row comes from
                    ' dgv提取结果 and not from the clipboard.
                    Clipboard.SetText("1111")
                    f.Button596.PerformClick()
                    Assert.Same(f.TabPage40, f.TabControl2.SelectedTab)
                    Assert.Equal(1, f.dgv大底走势导入.RowCount)
                    ' Unlike the other sends, this one keeps the numbers in their original order;
                    ' only the first four cells are compared.
                    Assert.Equal({"1", "第1", "5678 1234", "2"}, 行(f.dgv大底走势导入, 0).Take(4).ToArray)
                End Sub)
    End Sub

    <Fact> Public Sub 复制保存清空结果()
        Dim 文件 = 临时文件(".xtxt")
        Try
            界面.运行(Sub()
                        Dim f = 界面.主窗体()
                        f.TabControl2.SelectedTab = f.TabPage11
                        f.TextBox50.Text = "1234,5678"
                        ' TextBox51 holds different text, so the two copy buttons can be told
                        ' apart on the clipboard.
                        f.TextBox51.Text = "0000"
                        f.Button110.PerformClick()
                        Assert.Equal("1234,5678", Clipboard.GetText)
                        f.Button115.PerformClick()
                        Assert.Equal("0000", Clipboard.GetText)
                        界面.对话框 = 选文件(文件)
                        f.Button111.PerformClick()
                        Assert.Equal("1234,5678", File.ReadAllText(文件))
                        ' Both captions get a trailing digit, so Button114 must be the one that
                        ' restores "号码框" and "补集结果".
                        f.GroupBox4.Text = "号码框2"
                        f.GroupBox3.Text = "补集结果1"
                        f.Button114.PerformClick()
                        Assert.Equal({"", "", "号码框", "补集结果"}, {f.TextBox50.Text, f.TextBox51.Text, f.GroupBox4.Text, f.GroupBox3.Text})
                    End Sub)
        Finally
            If File.Exists(文件) Then File.Delete(文件)
        End Try
    End Sub

    ' The free edition leaves TextBox46 as it is; paid (signed in through the billing stand-in) it
    ' gets both boxes' digits ranked by count, CheckBox58 putting ties in ascending order.
    <Fact> Public Sub 任选复式说明()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    ' The sign-in lives in Shared fields, so the Finally block resets it even when
                    ' an assert fails. Otherwise later tests would start with a paid account.
                    Try
                        f.TabControl2.SelectedTab = f.TabPage11
                        f.TextBox50.Text = "1234 1256"
                        f.TextBox51.Text = "0000"
                        f.TextBox46.Text = "x"
                        f.CheckBox58.Checked = True
                        ' Unsigned in, ticking CheckBox58 leaves the box untouched.
                        Assert.Equal("x", f.TextBox46.Text)
                        界面.设付费("tres", True)
                        ' Unticking and ticking again raises CheckedChanged after the paid
                        ' sign-in; setting True on a box that is already checked raises nothing.
                        f.CheckBox58.Checked = False
                        f.CheckBox58.Checked = True
                        ' For "1234 1256", digits 1 and 2 occur twice, 3 to 6 once and 0, 7, 8, 9
                        ' never, each tie ascending, which gives "1234560789". For "0000", 0 leads
                        ' and 1 to 9 follow, giving "0123456789".
                        Assert.Equal({"以下号码要求尽量满足任选", "总位数:2具体的号码行数为:1234560789", "",
                                      "以下号码要求尽量满足复式", "总位数:1具体的号码行数为:0123456789"}, f.TextBox46.Lines)
                    Finally
                        界面.设付费("tres", False)
                        ' Signed out again, so the next Form1's login, closed, starts the free edition.
                        用户登录.成功用户名 = ""
                        用户登录.成功密码 = ""
                    End Try
                End Sub)
    End Sub

    ' Button99 (TextBox50 → dgv大底拼接) is left out: it needs ComboBox4's positions, built from
    ' the hidden ST(63704).
    <Fact> Public Sub 结果送往他页()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage11
                    f.TextBox50.Text = "5678 1234"
                    f.TextBox51.Text = "0000"
                    f.dgv交集工具.Rows.Add("x", "", "", "", "9", 1, "")
                    ' CheckBox172 ticked makes Button461 replace the "x" row; Button462 then
                    ' appends, so two rows remain.
                    f.CheckBox172.Checked = True
                    f.CheckBox187.Checked = False
                    ' Marker ST(64322), name ST(53692) and joiner ST(64374) are hidden: "".
                    f.Button461.PerformClick()
                    Assert.Same(f.TabPage3, f.TabControl2.SelectedTab)
                    f.TabControl2.SelectedTab = f.TabPage11
                    f.Button462.PerformClick()
                    Assert.Equal(2, f.dgv交集工具.RowCount)
                    ' TextBox50's two numbers come out sorted ascending with a count of 2;
                    ' TextBox51's single "0000" counts 1.
                    Assert.Equal({"", "", "1", "1", "12345678", "2", ""}, 行(f.dgv交集工具, 0))
                    Assert.Equal({"", "", "2", "2", "0000", "1", ""}, 行(f.dgv交集工具, 1))

                    f.TabControl2.SelectedTab = f.TabPage11
                    f.dgv奖号.Rows.Add("2024001", "12345")   ' the plan TextBox146 feeds reads the last draw
                    f.Button450.PerformClick()
                    Assert.Equal("5678 1234", f.TextBox146.Text)
                    ' Button450 copies the text unchanged, but its caption counts the numbers,
                    ' unlike Button117's caption.
                    Assert.Equal("共2个奖号", f.GroupBox136.Text)
                    Assert.Same(f.TabPage32, f.TabControl2.SelectedTab)

                    f.TabControl2.SelectedTab = f.TabPage11
                    f.Button593.PerformClick()
                    ' Button593 sorts the numbers into TextBox176, fills TextBox177 with two lines
                    ' and moves both tab controls to the tail-box page tested above.
                    Assert.Equal("1234 5678", f.TextBox176.Text)
                    Assert.Equal({"01 02 03 04", "05 06 07 08"}, f.TextBox177.Lines)
                    Assert.Same(f.TabPage5, f.TabControl2.SelectedTab)
                    Assert.Same(f.TabPage25, f.TabControl7.SelectedTab)
                End Sub)
    End Sub
End Class
