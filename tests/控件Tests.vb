Imports System.Reflection
Imports System.Drawing

''' <summary>
''' Module1's control jobs through Form1: start and close, the condition files, the group
''' grids' buttons, TabPage4's tick buttons, the intersection tool's grid and result box, the rule
''' log and CheckBox12.
''' Application.StartupPath is the test host's folder; the tests delete the files they make there.
''' </summary>
Public Class 控件Tests

    ' Fills a file dialog's name box with 文件 and presses its Open/Save button.
    Private Shared Function 选文件(文件 As String) As Action(Of Form)
        ' The returned action is meant for 界面.对话框: it takes the editable combo box (DropDownStyle
        ' DropDown) as the name box and clicks the button captioned Open or Save; First throws if
        ' the dialog has neither.
        Return Sub(d As Form)
                   Dim 名 = d.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                   名.Text = 文件
                   d.Controls.OfType(Of Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
               End Sub
    End Function

    Private Shared Function 行(g As DataGridView, 列 As Integer) As String()
        ' The uncommitted new row is skipped, so only rows that were actually added are returned.
        Return g.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(列).Value)).ToArray
    End Function

    Private Shared Sub 删(ParamArray 文件() As String)
        For Each s In 文件
            ' Only existing files are deleted; File.Delete would throw for a path whose folder is
            ' missing, such as the 条件 folder when no star switch ran.
            If File.Exists(s) Then File.Delete(s)
        Next
    End Sub

    <Fact> Public Sub 启动读入本星数的设置_关闭可取消()
        ' Form1_Load's file: StartupPath & ST(63436) & 星数 & ST(63442), the hidden parts "".
        Dim 启动文件 = Application.StartupPath & "4"
        Try
            界面.运行(Sub()
                        Dim f = 界面.主窗体()
                        f.NumericUpDown69.Value = 37
                        Module1.保存条件(f, 启动文件, False)   ' what Form1_FormClosed writes
                        ' The second form starts after the file was written, so its value of 37
                        ' can only have come from that file.
                        Dim g = 界面.主窗体()
                        Assert.Equal(37D, g.NumericUpDown69.Value)
                        界面.确认 = False
                        g.Close()
                        ' Closing asks exactly one question; answering No leaves the form shown
                        ' and not disposed.
                        Assert.Single(界面.消息)
                        Assert.True(g.Visible)
                        Assert.False(g.IsDisposed)
                    End Sub)
        Finally
            删(启动文件)
        End Try
    End Sub

    <Fact> Public Sub 保存配置后更新数据恢复条件()
        ' The "N" format gives 32 hex digits without hyphens; the file sits in the temp folder,
        ' not in StartupPath.
        Dim 文件 = Path.Combine(Path.GetTempPath, "控件Tests_" & Guid.NewGuid.ToString("N") & ".txt")
        Try
            界面.运行(Sub()
                        Dim f = 界面.主窗体()
                        ' VB strings have no escape sequences, so "\n" is two plain characters;
                        ' with the space, CRLF and tab, this checks the saved text comes back
                        ' unchanged.
                        Dim 文本 = "1 2" & vbCrLf & "3" & vbTab & "4\n"
                        f.NumericUpDown69.Value = 12
                        f.CheckBox117.Checked = True
                        f.TextBox105.Text = 文本
                        f.dgv多组不定位匹配1.Rows.Add("12", "a", True)
                        f.dgv多组不定位匹配1.Rows.Add("34", "", False)
                        界面.对话框 = 选文件(文件)
                        f.保存配置文件ToolStripMenuItem.PerformClick()
                        Assert.True(File.Exists(文件))

                        ' Every saved control is changed and a row is added to dgv过滤记录, so the
                        ' reload must restore each one and empty the log.
                        f.NumericUpDown69.Value = 0
                        f.CheckBox117.Checked = False
                        f.TextBox105.Text = ""
                        f.dgv多组不定位匹配1.Rows.Clear()
                        f.dgv多组不定位匹配1.Rows.Add("99", "z", False)
                        f.dgv过滤记录.Rows.Add("x")
                        界面.对话框 = 选文件(文件)
                        f.更新数据ToolStripMenuItem.PerformClick()

                        Assert.Equal(12D, f.NumericUpDown69.Value)
                        Assert.True(f.CheckBox117.Checked)
                        Assert.Equal(文本, f.TextBox105.Text)
                        Assert.Equal({"12", "34"}, 行(f.dgv多组不定位匹配1, 0))
                        Assert.Equal({"a", ""}, 行(f.dgv多组不定位匹配1, 1))
                        Assert.Equal({True, False}, f.dgv多组不定位匹配1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CBool(r.Cells(2).Value)).ToArray)
                        ' Loading a saved configuration also empties the rule log.
                        Assert.Equal(0, f.dgv过滤记录.RowCount)
                    End Sub)
        Finally
            删(文件)
        End Try
    End Sub

    <Fact> Public Sub 四五星切换重摆选项并各存设置()
        ' Switching star counts writes each count's settings under 条件\4星 and 条件\5星, which are
        ' removed afterwards.
        Dim 存 = {Application.StartupPath & "\条件\4星", Application.StartupPath & "\条件\5星"}
        ' The texts of GroupBox21's check boxes, in the order 找控件组 returns them.
        Dim 组21 = Function(f As Form1) 找控件组(f.GroupBox21, "CheckBox").Select(Function(c) c.Text).ToArray
        Try
            界面.运行(Sub()
                        Dim f = 界面.主窗体()
                        f.NumericUpDown69.Value = 4
                        f.RadioButton2.Checked = True
                        Assert.Equal(5, 星数)
                        ' Five stars give 10^5 straight entries ending at "99999", and TextBox41
                        ' takes five characters.
                        Assert.Equal(100000, 直选全集.Count)
                        Assert.Equal("99999", 直选全集.Last)
                        Assert.Equal(5, f.TextBox41.MaxLength)
                        Assert.Equal({"", "组120", "组60", "组30", "组20", "组10", "组5", "禁用"}, 组21(f))
                        ' This 5 is set while in five-star mode; switching away and back then
                        ' shows 4 and 5 again, so each star count keeps its own value.
                        f.NumericUpDown69.Value = 5

                        f.RadioButton1.Checked = True
                        Assert.Equal(4, 星数)
                        Assert.Equal(10000, 直选全集.Count)
                        Assert.Equal({"", "组24", "组12", "组6", "组4", "禁用"}, 组21(f))
                        Assert.Equal(4D, f.NumericUpDown69.Value)
                        f.RadioButton2.Checked = True
                        Assert.Equal(5D, f.NumericUpDown69.Value)
                        ' Ends in four-star mode, the start-up state, since 星数 is Module1 state
                        ' that later tests read.
                        f.RadioButton1.Checked = True
                    End Sub)
        Finally
            删(存)
        End Try
    End Sub

    <Fact> Public Sub 记录按钮读回临时条件()
        ' The file that 保存数据 writes in StartupPath, and that Button44 reads back.
        Dim 临时 = Application.StartupPath & "\" & "TJ_ls.sai"
        Try
            界面.运行(Sub()
                        Dim f = 界面.主窗体()
                        f.NumericUpDown69.Value = 21
                        f.CheckBox149.Checked = True
                        保存数据()
                        f.NumericUpDown69.Value = 3
                        f.dgv过滤记录.Rows.Add("x")
                        f.Button44.PerformClick()
                        Assert.Equal(21D, f.NumericUpDown69.Value)
                        Assert.False(f.CheckBox149.Checked)
                        Assert.Equal(0, f.dgv过滤记录.RowCount)
                    End Sub)
        Finally
            删(临时)
        End Try
    End Sub

    <Fact> Public Sub 删除选中行()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage10
                    ' Both tab levels are selected so that dgv多组不定位匹配1 is in front when Button37
                    ' runs.
                    f.TabControl3.SelectedTab = f.TabPage15
                    Dim g = f.dgv多组不定位匹配1
                    For Each n In {"11", "22", "33", "44", "55"}
                        g.Rows.Add(n, "", True)
                    Next
                    g.ClearSelection()
                    g.Rows(1).Selected = True
                    g.Rows(3).Selected = True
                    f.Button37.PerformClick()
                    ' Removing selected rows 1 and 3 leaves the first, third and fifth numbers.
                    Assert.Equal({"11", "33", "55"}, 行(g, 0))
                    g.ClearSelection()
                    g.Rows(0).Selected = True
                    g.Rows(1).Selected = True
                    g.Rows(2).Selected = True
                    f.Button37.PerformClick()
                    ' Selecting every remaining row removes them all.
                    Assert.Empty(行(g, 0))
                End Sub)
    End Sub

    <Fact> Public Sub 清空要确认_取消不清()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage10
                    f.TabControl3.SelectedTab = f.TabPage15
                    Dim g = f.dgv多组不定位匹配1
                    g.Rows.Add("12", "", True)
                    g.Rows.Add("34", "", True)
                    界面.确认 = False
                    f.Button36.PerformClick()
                    ' The clear asks once, and answering No leaves both rows.
                    Assert.Equal({"确定要清空该组数据吗？"}, 界面.消息)
                    Assert.Equal({"12", "34"}, 行(g, 0))
                    界面.确认 = True
                    f.Button36.PerformClick()
                    Assert.Empty(行(g, 0))
                End Sub)
    End Sub

    <Fact> Public Sub 复制选中行号码()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage9
                    Dim g = f.dgv多组不定位两码1
                    g.Rows.Add("12", "", True)
                    g.Rows.Add("34", "", True)
                    g.Rows.Add("56", "", True)
                    g.ClearSelection()
                    g.Rows(0).Selected = True
                    g.Rows(2).Selected = True
                    ' The clipboard is set to "-" first so that a click that copies nothing is
                    ' visible.
                    Clipboard.SetText("-")
                    f.Button66.PerformClick()
                    ' Splitting on CRLF or LF and sorting means the test does not depend on the
                    ' order of the two numbers; the empty entry means the copied text has a line
                    ' break at one end.
                    Dim 剪 = Clipboard.GetText.Split({vbCrLf, vbLf}, StringSplitOptions.None)
                    Assert.Equal({"", "12", "56"}, 剪.OrderBy(Function(s) s).ToArray)
                    ' With no row selected there is nothing to copy.
                    g.ClearSelection()
                    Clipboard.SetText("-")
                    f.Button66.PerformClick()
                    Assert.Equal("-", Clipboard.GetText)
                End Sub)
    End Sub

    <Fact> Public Sub 下拉值写入选中行()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage9
                    Dim g = f.dgv多组不定位两码1
                    g.Rows.Add("12", "a", True)
                    g.Rows.Add("34", "a", True)
                    g.ClearSelection()
                    g.Rows(1).Selected = True
                    ' Index 2's text is checked to differ from "a", so the write to row 1 is
                    ' visible.
                    f.ComboBox55.SelectedIndex = 2
                    Dim 值 = f.ComboBox55.Text
                    Assert.NotEqual("a", 值)
                    f.Button179.PerformClick()
                    ' Only the selected row 1 takes the new value; row 0 keeps "a".
                    Assert.Equal({"a", 值}, 行(g, 1))
                End Sub)
    End Sub

    <Fact> Public Sub 读入本页预设()
        ' Button51_Click's file: StartupPath & ST(65056) & TabPage.Text & ST(65072), the hidden parts "".
        Dim 预设 As String = Nothing
        Try
            界面.运行(Sub()
                        Dim f = 界面.主窗体()
                        f.TabControl2.SelectedTab = f.TabPage9
                        预设 = Application.StartupPath & f.TabPage9.Text
                        f.NumericUpDown69.Value = 8
                        f.CheckBox69.Checked = True
                        保存条件(f.TabPage9, 预设, True)
                        f.NumericUpDown69.Value = 0
                        f.CheckBox69.Checked = False
                        ' Button46 reads the preset for the tab in front, TabPage9, putting back
                        ' both saved values.
                        f.Button46.PerformClick()
                        Assert.Equal(8D, f.NumericUpDown69.Value)
                        Assert.True(f.CheckBox69.Checked)
                    End Sub)
        Finally
            ' 预设 stays Nothing if the form failed before the path was set, so there is then
            ' nothing to delete.
            If 预设 IsNot Nothing Then 删(预设)
        End Try
    End Sub

    <Fact> Public Sub 一键全选与反选只动有字的框()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage4
                    f.TabControl1.SelectedTab = f.TabPage8
                    ' In four-star mode GroupBox21 holds six boxes, and box 0 has an empty
                    ' caption.
                    Dim 框 = 找控件组(f.GroupBox21, "CheckBox").Cast(Of CheckBox).ToArray
                    Dim 勾 = Function() 框.Select(Function(c) c.Checked).ToArray
                    For Each c In 框 : c.Checked = False : Next
                    框(1).Checked = True
                    f.Button30.PerformClick()
                    ' Button30 inverts the boxes with a caption: box 1 goes from ticked to
                    ' unticked and boxes 2 to 5 become ticked, while the blank box 0 stays
                    ' unticked.
                    Assert.Equal({False, False, True, True, True, True}, 勾())
                    f.Button41.PerformClick()
                    ' Button41 ticks every captioned box; box 0 still stays unticked.
                    Assert.Equal({False, True, True, True, True, True}, 勾())
                End Sub)
    End Sub

    <Fact> Public Sub 交集工具删除选中与清空()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage3
                    Dim g = f.dgv交集工具
                    For Each s In {"1111", "2222", "3333"}
                        Clipboard.SetText(s)
                        ' Each Button76 click adds one row from the clipboard text, so three
                        ' clicks give three rows.
                        f.Button76.PerformClick()
                    Next
                    g.ClearSelection()
                    g.Rows(0).Selected = True
                    g.Rows(2).Selected = True
                    f.Button77.PerformClick()
                    ' Column 4 holds the pasted number; deleting rows 0 and 2 leaves "2222".
                    Assert.Equal({"2222"}, 行(g, 4))
                    f.Button81.PerformClick()
                    Assert.Equal(0, g.RowCount)
                    ' The paste counter starts again: the row is named ST(53692) & 1.
                    Clipboard.SetText("4444")
                    f.Button76.PerformClick()
                    Assert.EndsWith("1", CStr(g.Rows(0).Cells(3).Value))
                End Sub)
    End Sub

    <Fact> Public Sub 复制结果框()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage3
                    f.TextBox29.Text = "1234 5678"
                    Clipboard.SetText("-")
                    f.Button80.PerformClick()
                    Assert.Equal("1234 5678", Clipboard.GetText)
                End Sub)
    End Sub

    <Fact> Public Sub 双击记录跳到条件页_不留选中()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    f.TabControl2.SelectedTab = f.TabPage11
                    Dim g = f.dgv过滤记录
                    g.Rows.Add(1, "r", "s")   ' as 过滤 logs a rule, Tag = the tab's index
                    g.Rows(0).Tag = 2
                    g.CurrentCell = g.Rows(0).Cells(0)
                    ' Even after CurrentCell is set, the grid reports no selected rows or cells.
                    Assert.Equal(0, g.SelectedRows.Count + g.SelectedCells.Count)
                    ' OnCellDoubleClick is Protected, so it is raised by reflection for column 0,
                    ' row 0, and the row's Tag of 2 decides the tab that is selected.
                    Dim 双击 = GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance)
                    双击.Invoke(g, {New DataGridViewCellEventArgs(0, 0)})
                    Assert.Equal(2, f.TabControl2.SelectedIndex)
                End Sub)
    End Sub

    <Fact> Public Sub CheckBox12_不勾时画红字()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    ' Ticked first so that the following False is a real change and the box's
                    ' handler runs on it.
                    f.CheckBox12.Checked = True
                    f.CheckBox12.Checked = False
                    ' Unticked, the box gets a background image the size of the box and red text.
                    Assert.Equal(f.CheckBox12.Size, f.CheckBox12.BackgroundImage.Size)
                    Assert.Equal(Color.Red, f.CheckBox12.ForeColor)
                    f.CheckBox12.Checked = True
                    ' Ticking again removes the image and sets the text back to black.
                    Assert.Null(f.CheckBox12.BackgroundImage)
                    Assert.Equal(Color.Black, f.CheckBox12.ForeColor)
                End Sub)
    End Sub
End Class
