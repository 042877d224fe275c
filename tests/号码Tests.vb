''' <summary>
''' Issue 5, the number lists and sets of Module1, through the jobs of Form1 that rest on them.
''' </summary>
Public Class 号码Tests

    ' The intersection grid with marked rows: col 0/1 marks (the program's marker is hidden, "√"
    ' stands for it), col 4 the numbers.
    Private Shared Sub 交集行(f As Form1, ParamArray 行()() As String)
        f.TabControl2.SelectedTab = f.TabPage3
        f.dgv交集工具.Rows.Clear()
        For Each r In 行
            f.dgv交集工具.Rows.Add(r(0), r(1), "", "", r(2), "")
        Next
    End Sub

    <Fact> Public Sub 粘贴大底到交集工具()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage3
                    Clipboard.SetText("5678 1234")
                    f.Button76.PerformClick()
                    Assert.Equal(1, f.dgv交集工具.RowCount)
                    ' The joiner ST(64374) is hidden: "".
                    Assert.Equal("12345678", f.dgv交集工具.Rows(0).Cells(4).Value)
                    Assert.Equal(2, f.dgv交集工具.Rows(0).Cells(5).Value)
                End Sub)
    End Sub

    ' 求交集's bounds count the lists a number is missing from: 0 to n-1 keeps every number.
    <Fact> Public Sub 选中行的交集()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    交集行(f, {"√", "√", "1234 5678 1111"}, {"√", "√", "1234 5678 2222"}, {"√", "√", "1234 3333"}, {"", "√", "9999"})
                    f.Button463.PerformClick()
                    Assert.Equal("11111234222233335678", f.TextBox29.Text)
                    Assert.Equal("5", f.TextBox123.Text)
                    ' A row without the column 1 mark takes no part.
                    f.dgv交集工具.Rows(2).Cells(1).Value = ""
                    f.Button463.PerformClick()
                    Assert.Equal("1111123422225678", f.TextBox29.Text)
                    Assert.Equal("4", f.TextBox123.Text)
                End Sub)
    End Sub

    ' Marked rows within NumericUpDown59..58 misses, the others strictly, then both strictly. The
    ' licence stand-in refuses, so the program drops a random part: the kept part must be a
    ' non-empty subset of {1234, 5678}.
    <Fact> Public Sub 带容错的交集()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    交集行(f, {"√", "√", "1234 5678"}, {"√", "√", "1234 9999"}, {"√", "", "1234 5678"})
                    f.NumericUpDown59.Value = 0
                    f.NumericUpDown58.Value = 1
                    f.Button56.PerformClick()
                    Dim kept = f.TextBox29.Text.Split(","c)
                    Assert.NotEmpty(kept)
                    Assert.Subset(New HashSet(Of String) From {"1234", "5678"}, New HashSet(Of String)(kept))
                    Assert.Equal(kept.Length.ToString, f.TextBox123.Text)
                End Sub)
    End Sub

    <Fact> Public Sub 分组交集()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    交集行(f, {"√", "", "1234 5678 1111"}, {"√", "", "1234 5678 2222"}, {"√", "", "1234 3333"}, {"√", "", "5678"}, {"√", "", "7777"})
                    ' Groups of 2 (row 5 is left over), each strict; over the groups 0..1 misses.
                    f.NumericUpDown305.Value = 2
                    f.NumericUpDown306.Value = 0
                    f.NumericUpDown307.Value = 0
                    f.NumericUpDown309.Value = 0
                    f.NumericUpDown308.Value = 1
                    f.Button465.PerformClick()
                    Assert.Equal("12345678", f.TextBox29.Text)
                    Assert.Equal("2", f.TextBox123.Text)
                End Sub)
    End Sub

    <Fact> Public Sub 连续错误交集()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    交集行(f, {"√", "", "1234 5678 1111"}, {"√", "", "1234 5678 2222"}, {"√", "", "1234 3333"})
                    ' Longest runs of misses: 1234 0, 5678 1, 2222 1, 1111 2, 3333 2.
                    f.NumericUpDown310.Value = 1
                    f.NumericUpDown311.Value = 1
                    f.Button466.PerformClick()
                    Assert.Equal("22225678", f.TextBox29.Text)
                    Assert.Equal("2", f.TextBox123.Text)
                End Sub)
    End Sub

    <Fact> Public Sub 结果转组选和直选()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage3
                    f.TextBox29.Text = "4321,1234,1123"
                    f.Button82.PerformClick()
                    Assert.Equal("1123,1234", f.TextBox29.Text)
                    Assert.Equal("2", f.TextBox123.Text)
                    f.TextBox29.Text = "1123"
                    f.Button78.PerformClick()
                    Assert.Equal("1123,1132,1213,1231,1312,1321,2113,2131,2311,3112,3121,3211", f.TextBox29.Text)
                    Assert.Equal("12", f.TextBox123.Text)
                End Sub)
    End Sub

    ' Whole numbers ranked by count; CheckBox43 puts ties in ascending order, else descending.
    <Fact> Public Sub 号码频次排序()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage5
                    f.TabControl7.SelectedTab = f.TabPage24
                    f.RadioButton148.Checked = True
                    f.TextBox30.Text = "5678 1234 9999 1234"
                    f.CheckBox43.Checked = True
                    f.Button154.PerformClick()
                    Assert.Equal("123456789999", f.TextBox31.Text)
                    f.CheckBox43.Checked = False
                    f.Button154.PerformClick()
                    Assert.Equal("123499995678", f.TextBox31.Text)
                End Sub)
    End Sub

    ' Digits ranked by count, ties ascending (CheckBox43); CheckBox145 adds the counts and re-runs.
    <Fact> Public Sub 大底单码排序列表()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage5
                    f.TabControl7.SelectedTab = f.TabPage24
                    f.RadioButton147.Checked = True
                    f.TextBox30.Text = "1234 1256"
                    f.CheckBox43.Checked = True
                    f.Button155.PerformClick()
                    Dim 头 = "---------------------(2个)----------------------"
                    Assert.Equal({头, "1234560789"}, f.TextBox31.Lines)
                    f.CheckBox145.Checked = True
                    Assert.Equal({头, "1(2)2(2)3(1)4(1)5(1)6(1)0(0)7(0)8(0)9(0)"}, f.TextBox31.Lines)
                End Sub)
    End Sub

    ' Numbers with a repeated digit are dropped; digit d becomes "0d", 0 becomes "10".
    <Fact> Public Sub PK10格式转换()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage5
                    f.TabControl7.SelectedTab = f.TabPage25
                    Clipboard.SetText("4567 1123 0123")
                    f.Button589.PerformClick()
                    Assert.Equal("0123 1123 4567", f.TextBox176.Text)
                    Assert.Equal("大底 总数量：3", f.GroupBox166.Text)
                    Assert.Equal({"10 01 02 03", "04 05 06 07"}, f.TextBox177.Lines)
                    Assert.Equal("组选 总数量：2", f.GroupBox167.Text)
                End Sub)
    End Sub

    ' No job fills dgv大底拼接 here (the paste needs the hidden ComboBox4 patterns), so rows are
    ' put in directly.
    <Fact> Public Sub 删除和清空拼接行()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage1
                    f.dgv大底拼接.Rows.Add("大底", 1, "测试1", "12", "12 34", 2)
                    f.dgv大底拼接.Rows.Add("大底", 2, "测试2", "12", "56 78", 2)
                    f.dgv大底拼接.Rows.Add("大底", 3, "测试3", "12", "90 12", 2)
                    f.dgv大底拼接.ClearSelection()
                    f.dgv大底拼接.Rows(0).Selected = True
                    f.dgv大底拼接.Rows(2).Selected = True
                    f.Button96.PerformClick()
                    Assert.Equal(1, f.dgv大底拼接.RowCount)
                    Assert.Equal("测试2", f.dgv大底拼接.Rows(0).Cells(2).Value)
                    f.Button95.PerformClick()
                    Assert.Equal(0, f.dgv大底拼接.RowCount)
                End Sub)
    End Sub

    ' Group form of the result with its complement among the 715 group numbers, then straight form
    ' with its complement among the 10000 numbers.
    <Fact> Public Sub 结果转换与补集()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage11
                    f.TextBox50.Text = "4321 1234 1123"
                    f.Button113.PerformClick()
                    Assert.Equal("1123,1234", f.TextBox50.Text)
                    Assert.Equal("号码框2", f.GroupBox4.Text)
                    Assert.StartsWith("0000,0001,0002,", f.TextBox51.Text)
                    Assert.Equal("补集结果713", f.GroupBox3.Text)
                    Assert.DoesNotContain("1123", f.TextBox51.Text.Split(","c))
                    f.Button112.PerformClick()
                    Assert.Equal(36, f.TextBox50.Text.Split(","c).Distinct.Count)
                    Assert.StartsWith("1123,1132,1213,1231,1234,1243,1312,", f.TextBox50.Text)
                    Assert.Equal("号码框36", f.GroupBox4.Text)
                    Assert.Equal("补集结果9964", f.GroupBox3.Text)
                    Assert.StartsWith("0000,0001,", f.TextBox51.Text)
                End Sub)
    End Sub

    <Fact> Public Sub 粘贴合并大底后统计走势()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    ' 5 stars: the draws are read whole (4 stars picks positions from ComboBox26,
                    ' whose list comes from a hidden string).
                    f.RadioButton2.Checked = True
                    f.TabControl2.SelectedTab = f.TabPage40
                    Clipboard.SetText("54321 12345")
                    f.Button579.PerformClick()
                    Dim r = f.dgv大底走势导入.Rows(0)
                    Assert.Equal({"1", "合并1", "12345,54321", "2"}, {r.Cells(0).Value, r.Cells(1).Value, r.Cells(2).Value, r.Cells(3).Value}.Select(Function(v) CStr(v)).ToArray)

                    ' Twelve draws; the last ten are counted: miss, hit, hit, 4 misses, hit, 2 misses.
                    For i = 1 To 12
                        f.dgv奖号.Rows.Add(CStr(2024000 + i), If(i = 4 OrElse i = 5 OrElse i = 10, "12345", "99999"))
                    Next
                    f.NumericUpDown大底走势统计期数.Value = 10
                    f.Button582.PerformClick()
                    Assert.Equal({"2", "4", "0", "2", "30", "0.33"}, {"单元格遗漏", "单元格联中次数", "单元格联不中次数", "单元格当前连不中次数", "单元格中奖率", "单元格近期趋势"}.Select(Function(c) CStr(r.Cells(c).Value)).ToArray)
                    ' The matrix: one column for the periods, one for the 大底.
                    Assert.Equal({"彩期", "合并1"}, f.dgv大底走势.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText).ToArray)
                End Sub)
    End Sub

    <Fact> Public Sub 删除和清空走势大底()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage40
                    f.dgv大底走势导入.Rows.Add(1, "a", "1234", 1)
                    f.dgv大底走势导入.Rows.Add(2, "b", "5678", 1)
                    f.dgv大底走势导入.Rows.Add(3, "c", "9012", 1)
                    f.dgv大底走势导入.ClearSelection()
                    f.dgv大底走势导入.Rows(0).Selected = True
                    f.dgv大底走势导入.Rows(2).Selected = True
                    f.Button578.PerformClick()
                    Assert.Equal(1, f.dgv大底走势导入.RowCount)
                    Assert.Equal("b", f.dgv大底走势导入.Rows(0).Cells(1).Value)
                    f.Button583.PerformClick()
                    Assert.Equal(0, f.dgv大底走势导入.RowCount)
                End Sub)
    End Sub

    ' A two-column matrix is laid out directly: period rows, then the select
    ' row (RowCount - 8) and seven more. Only LightBlue columns go to the intersection tool; with
    ' CheckBox226 the row's last column gets how many numbers equal TextBox41 (the counts for 1..3
    ' places and the ranked digits fall past the grid's seven columns).
    <Fact> Public Sub 选中列送交集工具()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage40
                    Dim m = f.dgv大底走势
                    m.Columns.Add("彩期", "彩期") : m.Columns.Add("a", "a") : m.Columns.Add("b", "b")
                    m.Columns(1).Tag = "1234,1235,1245,5678"
                    m.Columns(2).Tag = "9999"
                    For i = 1 To 9
                        m.Rows.Add("")
                    Next
                    m.Rows(m.RowCount - 8).Cells(1).Style.BackColor = Drawing.Color.LightBlue
                    f.CheckBox237.Checked = True
                    f.CheckBox226.Checked = True
                    f.TextBox41.Text = "1234"
                    f.Button581.PerformClick()
                    Assert.Same(f.TabPage3, f.TabControl2.SelectedTab)
                    Assert.Equal(1, f.dgv交集工具.RowCount)
                    Dim r = f.dgv交集工具.Rows(0)
                    ' The grid's seven columns take the first seven values, as .NET puts them.
                    Assert.Equal({"√", "√", "1", "第1", "1234 1235 1245 5678", "4", "1"}, Enumerable.Range(0, 7).Select(Function(c) CStr(r.Cells(c).Value)).ToArray)
                End Sub)
    End Sub

    ' 大底参数统计 stops in the free edition; paid (signed in through the billing stand-in) it builds
    ' one tab per ticked attribute from the draw rows of dgv交集工具.
    <Fact> Public Sub 生成大底参数统计()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    Dim d As New 大底参数统计
                    d.Show()
                    Try
                        f.dgv交集工具.Rows.Add("开奖号码", "", "", "第1期", "1234-1579", "")
                        d.CheckBox14.Checked = True
                        d.CheckBox15.Checked = True
                        d.NumericUpDown2.Value = 3
                        d.Button1.PerformClick()
                        Assert.Equal({"抱歉，此功能只限VIP用户使用。如需试用，请与作者联系！"}, 界面.消息)
                        Assert.Equal(0, d.TabControl1.TabPages.Count)
                        界面.设付费("tnum", True)
                        d.Button1.PerformClick()
                        Dim 表 = Function(名 As String) CType(d.TabControl1.TabPages.Cast(Of TabPage).Single(Function(t) t.Text = 名).Controls(0), DataGridView)
                        Dim 行 = Function(g As DataGridView, i As Integer) Enumerable.Range(0, 3).Select(Function(c) CStr(g.Rows(i).Cells(c).Value)).ToArray
                        ' 跨度 of 1234 and 1579: 3 and 8; digits ranked by count, ties ascending;
                        ' the range 1-3 keeps the first three.
                        Dim g1 = 表("跨度")
                        Assert.Equal({"第1期", "3801245679", "380"}, 行(g1, 0))
                        Assert.Equal({"出现次数", "0381245679-0123456789-0123456789-0123456789", "038-012-012-012"}, 行(g1, 1))
                        ' 组选, per position: 11, 25, 37, 49.
                        Dim g2 = 表("组选")
                        Assert.Equal({"第1期", "1023456789-2501346789-3701245689-4901235678", "102-250-370-490"}, 行(g2, 0))
                        Assert.Equal({"出现次数", "0123456789-0251346789-0371245689-0491235678", "012-025-037-049"}, 行(g2, 1))
                        For Each g In {g1, g2}
                            Assert.Equal({"类型", "结果", "范围"}, g.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText).ToArray)
                        Next
                        ' A run rebuilds the tabs; the 类型 tab after 跨度 keeps the range 1-12, though 跨度 cuts its own to 1-10.
                        d.CheckBox24.Checked = True
                        d.NumericUpDown2.Value = 12
                        d.Button1.PerformClick()
                        Assert.True(g1.IsDisposed)
                        Dim g3 = 表("类型")
                        Assert.Equal(12, CStr(g3.Rows(g3.RowCount - 1).Cells(2).Value).Split("-"c).Length)
                    Finally
                        界面.设付费("tnum", False)
                        ' Signed out again, so the next Form1's login, closed, starts the free edition.
                        用户登录.成功用户名 = ""
                        用户登录.成功密码 = ""
                        d.Dispose()
                    End Try
                End Sub)
    End Sub
End Class
