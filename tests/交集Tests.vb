Imports System.Drawing
Imports System.Reflection
Imports System.Text

''' <summary>
''' The condition groups' paste/add buttons and the intersection tool of TabPage3: importing
''' .xtxt files, marking rows, checking a number, exporting marked rows and sending the result on.
''' </summary>
Public Class 交集Tests

    ' The intersection grid: col 0 mark, col 2 serial, col 4 the numbers.
    Private Shared Sub 交集行(f As Form1, ParamArray 行() As String)
        f.TabControl2.SelectedTab = f.TabPage3
        f.dgv交集工具.Rows.Clear()
        For i = 0 To 行.Length - 1
            f.dgv交集工具.Rows.Add("√", "", i + 1, "", 行(i), "", "")
        Next
    End Sub

    Private Shared Function 列(g As DataGridView, c As Integer) As Object()
        Return g.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(c).Value).ToArray
    End Function

    ' gb多组胆码容错: its caption has no 胆, so no free limit; ComboBox21 is its only combo.
    Private Shared Function 胆码组(f As Form1) As DataGridView
        f.TabControl2.SelectedTab = f.TabPage10
        f.TabControl3.SelectedTab = f.TabPage15
        f.ComboBox21.SelectedIndex = 2
        f.dgv多组不定位匹配1.Rows.Clear()
        f.dgv多组不定位匹配1.Rows.Add("99", "0", False)
        Return f.dgv多组不定位匹配1
    End Function

    ' Whitespace-separated pieces, kept whole and sorted (the separator ST(64898) is hidden: "").
    <Fact> Public Sub 粘贴号码组()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    Dim g = 胆码组(f)
                    Clipboard.SetText("34,5 12" & vbCrLf & "78")
                    f.Button35.PerformClick()
                    Assert.Equal(New Object() {"99", "12", "34,5", "78"}, 列(g, 0))
                    Assert.Equal(New Object() {"0", "2", "2", "2"}, 列(g, 1))
                    Assert.Equal(New Object() {False, True, True, True}, 列(g, 2))
                End Sub)
    End Sub

    ' Digit runs of the group's text box, sorted; the box is cleared.
    <Fact> Public Sub 输入框加行()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    Dim g = 胆码组(f)
                    f.TextBox28.Text = "56,12"
                    f.Button38.PerformClick()
                    Assert.Equal(New Object() {"99", "12", "56"}, 列(g, 0))
                    Assert.Equal(New Object() {"0", "2", "2"}, 列(g, 1))
                    Assert.Equal(New Object() {False, True, True}, 列(g, 2))
                    Assert.Equal("", f.TextBox28.Text)
                End Sub)
    End Sub

    ' Each file one row: serial, name, its digit runs sorted and joined by " ", count. The free
    ' edition stops at 5 rows with a message.
    <Fact> Public Sub 导入xtxt文件_免费版限五行()
        Dim 目录 = Path.Combine(Path.GetTempPath, "交集Tests_" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(目录)
        Dim a = Path.Combine(目录, "a.xtxt"), b = Path.Combine(目录, "b.xtxt")
        File.WriteAllText(a, "5678 1234" & vbCrLf & "0012", Encoding.Default)
        File.WriteAllText(b, "1111", Encoding.Default)
        Try
            界面.运行(Sub()
                        Dim f = 界面.主窗体()
                        交集行(f, "1", "2", "3")
                        界面.对话框 = 选文件("""" & a & """ """ & b & """")
                        f.Button75.PerformClick()
                        Assert.Equal(5, f.dgv交集工具.RowCount)
                        Assert.Empty(界面.消息)
                        Dim r3 = f.dgv交集工具.Rows(3), r4 = f.dgv交集工具.Rows(4)
                        Assert.Equal(New Object() {"", "", 4, "a.xtxt", "0012 1234 5678", 3}, r3.Cells.Cast(Of DataGridViewCell).Take(6).Select(Function(c) c.Value).ToArray)
                        Assert.Equal(New Object() {"", "", 5, "b.xtxt", "1111", 1}, r4.Cells.Cast(Of DataGridViewCell).Take(6).Select(Function(c) c.Value).ToArray)
                        界面.对话框 = 选文件(a)
                        f.Button75.PerformClick()
                        Assert.Equal(5, f.dgv交集工具.RowCount)
                        Assert.Single(界面.消息)
                    End Sub)
        Finally
            Directory.Delete(目录, True)
        End Try
    End Sub

    ' The CellClick toggle uses the hidden marker ST(64322) (""), so only Button588 is tested:
    ' "√" in column 0 for rows NumericUpDown71..70 (1-based), "" elsewhere.
    <Fact> Public Sub 按行号勾选()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    交集行(f, "1", "2", "3", "4", "5")
                    f.NumericUpDown71.Value = 2
                    f.NumericUpDown70.Value = 4
                    f.Button588.PerformClick()
                    Assert.Equal(New Object() {"", "√", "√", "√", ""}, 列(f.dgv交集工具, 0))
                    Assert.Equal({"操作已完成 ，请到交集工具查看！"}, 界面.消息)
                    ' A click on the column header (row -1, as .NET reports it) marks nothing.
                    GetType(Form1).GetMethod("dgv交集工具_CellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.dgv交集工具, New DataGridViewCellEventArgs(0, -1)})
                    Assert.Equal(New Object() {"", "√", "√", "√", ""}, 列(f.dgv交集工具, 0))
                End Sub)
    End Sub

    ' Typing a 星数-long number in TextBox41 checks every row: a hit is the whole number as one
    ' token between , > [ ] | { } and spaces. Label545: hits, misses, longest miss run (joiners hidden: "").
    <Fact> Public Sub 输入号码查各行是否命中()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    交集行(f, "1234,5678", "5678 1234", "5678", "[1234]", "12345")
                    Dim 原 = f.Label545.Text
                    f.TextBox41.Text = "123"
                    Assert.Equal(原, f.Label545.Text)
                    Assert.Equal(New Object() {"", "", "", "", ""}, 列(f.dgv交集工具, 6))
                    f.TextBox41.Text = "1234"
                    Assert.Equal(New Object() {"有效", "有效", "无效", "有效", "无效"}, 列(f.dgv交集工具, 6))
                    Assert.Equal({Color.Empty, Color.Empty, Color.Red, Color.Empty, Color.Red}, f.dgv交集工具.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.DefaultCellStyle.BackColor).ToArray)
                    Assert.Equal("命中期数：321</br>", f.Label545.Text)
                End Sub)
    End Sub

    ' TextBox29 goes to the plan box; the caption counts its whitespace-separated pieces. The plan
    ' box's TextChanged plans on the draws, so one draw is added as a load leaves it (with none it
    ' throws and Button457's Try ends the job early).
    <Fact> Public Sub 结果送到计划页()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.dgv奖号.Rows.Add("2024001", "12345")
                    f.TabControl2.SelectedTab = f.TabPage3
                    f.TextBox29.Text = "1234 5678,9999"
                    f.Button457.PerformClick()
                    Assert.Equal("1234 5678,9999", f.TextBox146.Text)
                    Assert.Equal("共2个奖号", f.GroupBox136.Text)
                    Assert.Same(f.TabPage32, f.TabControl2.SelectedTab)
                End Sub)
    End Sub

    ' TextBox29's numbers, sorted, go to TabPage25 and are converted as the PK10 conversion does.
    <Fact> Public Sub 结果送到PK10转换()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage3
                    f.TextBox29.Text = "4567,1123,0123"
                    f.Button585.PerformClick()
                    Assert.Equal("0123 1123 4567", f.TextBox176.Text)
                    Assert.Equal("大底 总数量：3", f.GroupBox166.Text)
                    Assert.Same(f.TabPage5, f.TabControl2.SelectedTab)
                    Assert.Same(f.TabPage25, f.TabControl7.SelectedTab)
                    Assert.Equal({"10 01 02 03", "04 05 06 07"}, f.TextBox177.Lines)
                End Sub)
    End Sub

    ' Each row marked in column 0 goes to {folder}{serial} (the parts around the serial are
    ' hidden: ""), its digit runs sorted and joined by "" (hidden). Row 3's file is named by row
    ' 3's serial, not by the serial of the row at its place among the marked ones.
    <Fact> Public Sub 勾选行各存一个文件()
        Dim 目录 = Path.Combine(Path.GetTempPath, "交集Tests_" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(目录)
        Dim 前缀 = Path.Combine(目录, "x")
        Try
            界面.运行(Sub()
                        Dim f = 界面.主窗体()
                        交集行(f, "5678 1234", "9999", "12,34")
                        f.dgv交集工具.Rows(1).Cells(0).Value = ""
                        界面.对话框 = 选文件夹(前缀)
                        f.Button562.PerformClick()
                        Assert.Equal({"x1", "x3"}, Directory.GetFiles(目录).Select(Function(s) Path.GetFileName(s)).OrderBy(Function(s) s).ToArray)
                        Assert.Equal("12345678", File.ReadAllText(前缀 & "1", Encoding.Default))
                        Assert.Equal("1234", File.ReadAllText(前缀 & "3", Encoding.Default))
                    End Sub)
        Finally
            Directory.Delete(目录, True)
        End Try
    End Sub

    ' Mono's folder dialog is a form with a tree; the tree knows its FolderBrowserDialog, whose
    ' SelectedPath is set here before pressing OK.
    Private Shared Function 选文件夹(文件夹 As String) As Action(Of Form)
        Return Sub(d As Form)
                   Dim 树 = 找(d).OfType(Of TreeView).First
                   Dim fbd = CType(树.GetType.GetField("parentDialog", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(树), FolderBrowserDialog)
                   fbd.SelectedPath = 文件夹
                   Dim ok = 找(d).OfType(Of Button).First(Function(b) b.Text = "OK")
                   ok.PerformClick()
               End Sub
    End Function

    Private Shared Function 找(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(找(x)))
    End Function

    ' Fills a file dialog's name box with 文件 and presses its Open button.
    Private Shared Function 选文件(文件 As String) As Action(Of Form)
        Return Sub(d As Form)
                   Dim 名 = d.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                   名.Text = 文件
                   d.Controls.OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
               End Sub
    End Function
End Class
