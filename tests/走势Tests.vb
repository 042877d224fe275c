Imports System.Reflection
Imports System.Drawing

''' <summary>
''' The 大底 trend page (TabPage40): importing 大底 files by dialog and by drop, re-sorting the
''' computed trends, picking matrix columns; and the form 大底参数统计: its settings file and
''' copying its results.
''' </summary>
Public Class 走势Tests

    Private Shared Function 临时文件(扩展名 As String, 内容 As String) As String
        Dim p = Path.Combine(Path.GetTempPath, "走势Tests_" & Guid.NewGuid.ToString("N") & 扩展名)
        File.WriteAllText(p, 内容)
        Return p
    End Function

    Private Shared Sub 删(ParamArray 文件() As String)
        For Each s In 文件
            If File.Exists(s) Then File.Delete(s)
        Next
    End Sub

    Private Shared Function 行(g As DataGridView, ParamArray 列() As Integer) As String()()
        Return g.Rows.Cast(Of DataGridViewRow).Select(Function(r) 列.Select(Function(c) CStr(r.Cells(c).Value)).ToArray).ToArray
    End Function

    ' The star switch saves and loads these.
    Private Shared ReadOnly 星数设置 As String() = {Application.StartupPath & "\条件\4星", Application.StartupPath & "\条件\5星"}

    ' A trend statistics run in 5-star mode (as in 粘贴合并大底后统计走势): 合并1 = {12345, 54321}
    ' hits draws 4, 5, 10 of 12, 合并2 = {99999} the others; the last ten are counted.
    ' 合并1: miss run 2, rate 30; 合并2: 0, 70.
    ' ComboBox103 starts at 单元格遗漏, ascending: 合并2 then 合并1.
    Private Shared Function 走势(f As Form1) As DataGridView
        f.RadioButton2.Checked = True
        f.TabControl2.SelectedTab = f.TabPage40
        Clipboard.SetText("54321 12345")
        f.Button579.PerformClick()
        Clipboard.SetText("99999")
        f.Button579.PerformClick()
        For i = 1 To 12
            f.dgv奖号.Rows.Add(CStr(2024000 + i), If(i = 4 OrElse i = 5 OrElse i = 10, "12345", "99999"))
        Next
        f.NumericUpDown大底走势统计期数.Value = 10
        f.Button582.PerformClick()
        Return f.dgv大底走势导入
    End Function

    Private Shared Function 矩阵列(f As Form1) As String()
        Return f.dgv大底走势.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText).ToArray
    End Function

    <Fact> Public Sub 选文件导入大底()
        Dim a = 临时文件(".txt", "5678 1234")
        Dim b = 临时文件(".txt", "9999,0000" & vbCrLf & "1111")
        Try
            界面.运行(Sub()
                        Dim f = 界面.主窗体()
                        f.TabControl2.SelectedTab = f.TabPage40
                        界面.对话框 = Sub(d As Form)
                                        ' Mono's name box takes several quoted names when Multiselect is on.
                                        d.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = """" & a & """ """ & b & """"
                                        d.Controls.OfType(Of Button).First(Function(x) x.Text = "Open").PerformClick()
                                    End Sub
                        f.Button580.PerformClick()
                        Assert.Equal({New String() {"1", Path.GetFileName(a), "1234,5678", "2"}, New String() {"2", Path.GetFileName(b), "0000,1111,9999", "3"}}, 行(f.dgv大底走势导入, 0, 1, 2, 3))
                    End Sub)
        Finally
            删(a, b)
        End Try
    End Sub

    ' A file not ending in .txt gets the message and is skipped.
    <Fact> Public Sub 拖入大底文件()
        Dim a = 临时文件(".txt", "5678 1234")
        Dim b = 临时文件(".dat", "0000")
        Try
            界面.运行(Sub()
                        Dim f = 界面.主窗体()
                        f.TabControl2.SelectedTab = f.TabPage40
                        Dim e As New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {a, b}), 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
                        GetType(Control).GetMethod("OnDragEnter", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.dgv大底走势导入, {e})
                        Assert.Equal(DragDropEffects.All, e.Effect)
                        GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.dgv大底走势导入, {e})
                        Assert.Equal({"不是有效的大底文件，请重新拖入"}, 界面.消息)
                        Assert.Equal({New String() {"1", Path.GetFileName(a), "1234 5678", "2"}}, 行(f.dgv大底走势导入, 0, 1, 2, 3))
                    End Sub)
        Finally
            删(a, b)
        End Try
    End Sub

    ' Each re-sort puts the rows in the new order and redraws the matrix columns in it.
    <Fact> Public Sub 改排序方式重排走势()
        Try
            界面.运行(Sub()
                        Dim f = 界面.主窗体()
                        Dim g = 走势(f)
                        Assert.Equal({"合并2", "合并1"}, 行(g, 1).Select(Function(r) r(0)).ToArray)
                        f.ComboBox103.SelectedIndex = f.ComboBox103.Items.IndexOf("单元格中奖率")
                        Assert.Equal({"合并1", "合并2"}, 行(g, 1).Select(Function(r) r(0)).ToArray)
                        Assert.Equal({"彩期", "合并1", "合并2"}, 矩阵列(f))
                        f.RadioButton172.Checked = True
                        Assert.Equal({"合并2", "合并1"}, 行(g, 1).Select(Function(r) r(0)).ToArray)
                        Assert.Equal({"彩期", "合并2", "合并1"}, 矩阵列(f))
                        Assert.Empty(界面.消息)
                    End Sub)
        Finally
            删(星数设置)
        End Try
    End Sub

    ' The matrix has ten period rows, then 大底 (RowCount - 8), 近四期 (RowCount - 7) and six stat rows.
    <Fact> Public Sub 走势矩阵选列和复制()
        Try
            界面.运行(Sub()
                        Dim f = 界面.主窗体()
                        走势(f)
                        Dim m = f.dgv大底走势
                        Assert.Equal(18, m.RowCount)
                        Dim 按 = Sub(r As Integer, c As Integer)
                                    GetType(DataGridView).GetMethod("OnCellMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).
                                        Invoke(m, {New DataGridViewCellMouseEventArgs(c, r, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
                                End Sub
                        Dim 色 = Function(r As Integer, c As Integer) m.Rows(r).Cells(c).Style.BackColor
                        按(10, 2)
                        Assert.Equal(Color.LightBlue, 色(10, 2))
                        按(10, 2)
                        Assert.Equal(Color.Empty, 色(10, 2))
                        Clipboard.SetText("x")
                        按(11, 2)
                        Assert.Equal("12345,54321", Clipboard.GetText)
                        Assert.Equal(Color.LightBlue, 色(11, 2))
                        ' Button146 marks columns NumericUpDown374..373 in the select row and clears the others.
                        m.Rows(10).Cells(1).Style.BackColor = Color.LightBlue
                        f.NumericUpDown374.Value = 2
                        f.NumericUpDown373.Value = 2
                        f.Button146.PerformClick()
                        Assert.Equal({Color.Empty, Color.LightBlue}, {色(10, 1), 色(10, 2)})
                        Assert.Equal({"操作已完成 ，请到交集工具查看！"}, 界面.消息)
                    End Sub)
        Finally
            删(星数设置)
        End Try
    End Sub

    ' Button441 shows the form's default instance; Load reads and FormClosed writes
    ' \条件\config.ini (the default is 1).
    <Fact> Public Sub 参数统计窗体保存设置()
        Dim 文件 = Application.StartupPath & "\条件\config.ini"
        Try
            界面.运行(Sub()
                        Dim f = 界面.主窗体()
                        f.TabControl2.SelectedTab = f.TabPage3
                        f.Button441.PerformClick()
                        Dim d = BRITEREL.My.MyProject.Forms.大底参数统计
                        Assert.True(d.Visible)
                        d.NumericUpDown2.Value = 7
                        d.Close()
                        f.Button441.PerformClick()
                        Assert.NotSame(d, BRITEREL.My.MyProject.Forms.大底参数统计)
                        Assert.Equal(7D, BRITEREL.My.MyProject.Forms.大底参数统计.NumericUpDown2.Value)
                        BRITEREL.My.MyProject.Forms.大底参数统计.Close()
                    End Sub)
        Finally
            删(文件)
        End Try
    End Sub

    ' A statistics run (paid, as in 生成大底参数统计) on two draws: 跨度 3 and 8, then 6 and 6.
    <Fact> Public Sub 复制参数统计结果()
        界面.运行(Sub()
                    Dim f = 界面.主窗体()
                    Dim d As New 大底参数统计
                    d.Show()
                    Try
                        f.dgv交集工具.Rows.Add("开奖号码", "", "", "第1期", "1234-1579", "")
                        f.dgv交集工具.Rows.Add("开奖号码", "", "", "第2期", "1357-2468", "")
                        d.CheckBox14.Checked = True
                        d.NumericUpDown2.Value = 3
                        ' Before any run there is no tab: the copy buttons copy nothing.
                        Clipboard.SetText("-")
                        d.Button2.PerformClick() : d.Button3.PerformClick() : d.Button4.PerformClick()
                        Assert.Equal("-", Clipboard.GetText)
                        界面.设付费("ttrend", True)
                        d.Button1.PerformClick()
                        Dim g = CType(d.TabControl1.SelectedTab.Controls(0), DataGridView)
                        Assert.Equal({"3801245679", "6012345789"}, {CStr(g.Rows(0).Cells(1).Value), CStr(g.Rows(1).Cells(1).Value)})
                        ' Selected cells: tab between columns, a line per row (an empty one for the summary row).
                        g.ClearSelection()
                        g.Rows(0).Cells(0).Selected = True
                        g.Rows(0).Cells(2).Selected = True
                        g.Rows(1).Cells(1).Selected = True
                        d.Button2.PerformClick()
                        Assert.Equal("第1期" & vbTab & "380" & vbCrLf & "6012345789" & vbCrLf, Clipboard.GetText)
                        d.Button3.PerformClick()
                        Assert.Equal("380" & vbCrLf & "601", Clipboard.GetText)
                        ' Button4 copies the summary row's range.
                        d.Button4.PerformClick()
                        Assert.Equal("013-012-012-012", Clipboard.GetText)
                    Finally
                        界面.设付费("ttrend", False)
                        用户登录.成功用户名 = ""
                        用户登录.成功密码 = ""
                        d.Dispose()
                    End Try
                End Sub)
    End Sub
End Class
