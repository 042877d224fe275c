' The filter 过滤 (Button22, and Button58's check of one draw) and the condition test 条件检测 (Button446).
' Every filter run sets Panel2.Tag/Panel3.Tag to "4星"/"5星" first: the final stage finds the
' per-type bounds panel under Panel4 by that Tag, and the designer's Tags are hidden strings ("").
' The licence stand-in always refuses, so the unlicensed-copy rule drops a random part of the list
' (after section 3): results are checked as kept ⊆ rule, and the complement holds everything else.
Public Class 过滤Tests

    ' Runs the filter on a fresh 4-star Form1 after 设置 has enabled one rule.
    Private Shared Function 过滤(设置 As Action(Of Form1)) As Form1
        Dim f = 界面.主窗体()
        f.Panel2.Tag = "4星" : f.Panel3.Tag = "5星"
        设置(f)
        f.Button22.PerformClick()
        Return f
    End Function

    Private Shared Function 号码(t As TextBox) As String()
        Return t.Text.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ' Kept numbers all meet the rule, the complement holds every other number, and the run logged
    ' one record row for the section's page (计次 - 1).
    Private Shared Sub 核对(f As Form1, 规则 As Func(Of String, Boolean), 页 As Integer, 非空 As Boolean)
        Dim 留 = 号码(f.TextBox50), 补 = 号码(f.TextBox51)
        Assert.Equal(留.Length.ToString, f.TextBox47.Text)
        Assert.All(留, Sub(n) Assert.True(规则(n), n))
        Assert.Equal(10000, 留.Length + 补.Length)
        Assert.Empty(Module1.直选全集.Except(留.Concat(补)))
        If 非空 Then Assert.NotEmpty(留)
        Assert.Equal(1, f.dgv过滤记录.RowCount)
        Assert.Equal(页, CInt(f.dgv过滤记录.Rows(0).Tag))
    End Sub

    <Fact> Public Sub 默认过滤_许可拒绝时随机删减仍留号码()
        界面.运行(Sub()
                    Dim f = 过滤(Sub(x)
                                   End Sub)
                    Dim 留 = 号码(f.TextBox50), 补 = 号码(f.TextBox51)
                    Assert.InRange(留.Length, 1, 10000)
                    Assert.Equal(留.Length.ToString, f.TextBox47.Text)
                    Assert.Empty(留.Intersect(补))
                    Assert.Equal(10000, 留.Union(补).Count)
                    Assert.Equal(0, f.dgv过滤记录.RowCount)
                    Assert.Same(f.TabPage11, f.TabControl2.SelectedTab)
                End Sub)
    End Sub

    ' Each section test ticks the header's second radio (range mode off): with the first one ticked
    ' (the default) the header combos are read as the bounds (see the report).
    <Fact> Public Sub 第0节_两码_12和34各占不同位()
        界面.运行(Sub()
                    Dim f = 过滤(Sub(x)
                                   x.CheckBox69.Checked = True : x.RadioButton91.Checked = True
                                   x.CheckBox118.Checked = True
                                   x.dgv多组不定位两码1.Rows.Add("12,34", "2", False)
                               End Sub)
                    核对(f, Function(n) String.Concat(n.OrderBy(Function(c) c)) = "1234", 0, True)
                End Sub)
    End Sub

    <Fact> Public Sub 第1节_组选类型_只留组24()
        界面.运行(Sub()
                    Dim f = 过滤(Sub(x)
                                   x.CheckBox70.Checked = True : x.RadioButton95.Checked = True
                                   x.GroupBox21.Controls.OfType(Of CheckBox).Single(Function(c) c.Text = "组24").Checked = True
                               End Sub)
                    核对(f, Function(n) n.Distinct.Count = 4, 1, True)
                    Assert.Equal("组24", f.dgv过滤记录.Rows(0).Cells(2).Value)
                End Sub)
    End Sub

    <Fact> Public Sub 第2节_不定位匹配_不含123()
        界面.运行(Sub()
                    ' In gb多组胆码容错 the boxes by position are enable (CheckBox76), count, bj.
                    Dim f = 过滤(Sub(x)
                                   x.CheckBox71.Checked = True : x.RadioButton97.Checked = True
                                   x.CheckBox76.Checked = True
                                   x.dgv多组不定位匹配1.Rows.Add("1,2,3", "0", False)
                               End Sub)
                    核对(f, Function(n) Not n.Any(Function(c) "123".Contains(c)), 2, True)
                End Sub)
    End Sub

    <Fact> Public Sub 第3节_两码合差进位_无同号无合十()
        界面.运行(Sub()
                    ' GroupBox44's grid: no pair sum ending in 0 and no pair difference 0.
                    Dim f = 过滤(Sub(x)
                                   x.CheckBox72.Checked = True : x.RadioButton99.Checked = True
                                   x.CheckBox97.Checked = True
                                   x.dgv多组两码合差进位.Rows.Add("0", "0", False)
                               End Sub)
                    核对(f, Function(n) n.Distinct.Count = 4 AndAlso
                             Not (From a In n, b In n Where a <> b AndAlso AscW(a) + AscW(b) - 96 = 10).Any, 3, True)
                End Sub)
    End Sub

    <Fact> Public Sub 第4节_定位复式_每位只有0或1()
        界面.运行(Sub()
                    Dim f = 过滤(Sub(x)
                                   x.CheckBox73.Checked = True : x.RadioButton105.Checked = True
                                   x.CheckBox35.Checked = True
                                   x.dgv多组定位复式匹配1.Rows.Add("01,01,01,01", "4", False)
                               End Sub)
                    ' Runs after the random drop, which may have taken all 16 such numbers.
                    核对(f, Function(n) n.All(Function(c) c <= "1"c), 4, False)
                End Sub)
    End Sub

    <Fact> Public Sub 第5节_段组_四码都在01234()
        界面.运行(Sub()
                    Dim f = 过滤(Sub(x)
                                   x.CheckBox74.Checked = True : x.RadioButton107.Checked = True
                                   x.CheckBox99.Checked = True
                                   x.dgv多组段组.Rows.Add("01234,56789", "40", False)
                               End Sub)
                    核对(f, Function(n) n.All(Function(c) c <= "4"c), 5, False)
                End Sub)
    End Sub

    ' Button58 runs the filter, then checks the one draw in TextBox94 against each rule row.
    <Fact> Public Sub 单注兑奖_满足与失败()
        界面.运行(Sub()
                    Dim f = 过滤(Sub(x)
                                   x.CheckBox69.Checked = True : x.RadioButton91.Checked = True
                                   x.CheckBox118.Checked = True
                                   x.dgv多组不定位两码1.Rows.Add("12,34", "2", False)
                               End Sub)
                    f.TextBox94.Text = "4132"
                    f.Button58.PerformClick()
                    Assert.Equal("满足:1,失败:0,连错:0", f.Label546.Text)
                    Assert.Equal(1, f.dgv过滤记录.RowCount)
                    Assert.NotEqual(Drawing.Color.Red, f.dgv过滤记录.Rows(0).DefaultCellStyle.BackColor)
                    f.TextBox94.Text = "1256"
                    f.Button58.PerformClick()
                    Assert.Equal("满足:0,失败:1,连错:1", f.Label546.Text)
                    Assert.Equal(Drawing.Color.Red, f.dgv过滤记录.Rows(0).DefaultCellStyle.BackColor)
                    ' Shown by type, the results hold empty lines between the types.
                    f.CheckBox67.Checked = True
                    f.Button58.PerformClick()
                    Assert.Equal("满足:0,失败:1,连错:1", f.Label546.Text)
                End Sub)
    End Sub

    ' The condition test in the default 特征 mode (ComboBox74's first item: the draw must be one of the condition's
    ' numbers; with 去重 compared as sorted distinct digits), over the last 3 draws.
    <Fact> Public Sub 条件检测_近三期()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage33
                    For Each s In {"1234", "4321", "1234"}
                        f.dgv奖号.Rows.Add(f.dgv奖号.RowCount + 1, s)
                    Next
                    For Each s In {"1234", "1234 4321", "5678"}
                        f.dgv条件提取.Rows.Add(f.dgv条件提取.RowCount + 1, s)
                    Next
                    Dim 结果 = Function() f.dgv提取结果.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToArray
                    ' Hit in each of the last 3 draws.
                    f.RadioButton145.Checked = True : f.NumericUpDown301.Value = 3
                    f.Button446.PerformClick()
                    Assert.Equal({"1234 4321"}, 结果())
                    f.CheckBox227.Checked = True
                    f.Button446.PerformClick()
                    Assert.Equal({"1234", "1234 4321"}, 结果())
                    ' Missed in each of the last 3 draws.
                    f.RadioButton146.Checked = True : f.NumericUpDown302.Value = 3
                    f.Button446.PerformClick()
                    Assert.Equal({"5678"}, 结果())
                    Assert.Equal("共1", f.GroupBox139.Text)
                    ' More draws asked for than there are: the three there are checked, no streak is 5 long.
                    f.NumericUpDown302.Value = 5
                    f.Button446.PerformClick()
                    Assert.Empty(结果())
                End Sub)
    End Sub
End Class
