' Handles several form events: a generator that builds random candidate sets and keeps only those
' whose hit rate over the latest draws falls inside a user-chosen band, a helper that groups set
' numbers by how often they occur, a rule-based builder of digit groups from a previous draw,
' clipboard paste handlers, and menu and checkbox handlers. The generator finds its settings by
' name inside the clicked button's GroupBox, writes results into grids it creates on a TabControl,
' and uses the button's own caption as its start/stop state. Application.DoEvents inside the
' generation loop is what lets a second click on the same button end a run.
Imports System.Text


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to the current time whenever CheckBox165 starts Timer1.
    ''' </summary>
    Friend 更新时间点 As DateTime

    ''' <summary>
    ''' Toggles between starting and stopping candidate generation. On start it creates i推荐期数 + 1
    ''' tabs but fills only the first tab's grid, accepting i预计期数 ^ i推荐期数 sets; for example, 3 and 2
    ''' give 9 accepted rows.
    ''' </summary>
    Private Sub Button270_Click(sender As Object, e As EventArgs)

        If 免费版 Then
            MsgBox(StringResources.StringTable.GetString(65276), , Nothing) : Exit Sub
        End If
        Dim 缩水数组(0) As Integer
        Dim 按钮 = CType(sender, Button)
        Dim gbx = CType(按钮.Parent, GroupBox)
        Dim d投注页 = CType(按钮.Parent.Parent, TabPage)
        Dim 缩水列 As New DataGridViewTextBoxColumn
        Dim 选择列 As New DataGridViewCheckBoxColumn

        Dim d分母列表 As New List(Of String)
        Dim d3号码时 As New List(Of String)
        Dim d分子列表 As New List(Of String)
        Dim 分子连续期数 As New List(Of Integer)
        Dim s合成字符串 As New StringBuilder
        Dim d备案 As New Dictionary(Of String, Integer)

        Dim 缩水后备选() As String
        Dim DGV As DataGridView
        Dim ucontrols() As Control
        Dim 选项卡 As TabControl
        Dim d备案选项卡 As Boolean
        Dim 数3 As Double = 0
        Dim d1值 As Double

        Dim s投注方案 As String = d投注页.Text
        Dim i选择 As Integer
        Dim i推荐期数 As Integer
        Dim i预计期数 As Integer
        Dim s3预计期数 As Integer
        Dim i回避 As Double
        Dim 安全值下限 As Double

        Dim d胆码 As String = ""
        Dim b推荐 As Boolean
        Dim s大底 As String = ""
        Dim s选择 As String = ""
        Dim i数1 As Integer
        Dim d1序 As Integer
        Dim ss() As String

        ucontrols = 找控件组(gbx, StringResources.StringTable.GetString(64286))
        ' Controls are read by position: 0 is how many latest draws to test, 1 and 2 are the lower
        ' and upper hit-rate bounds (percent divided by 100), 3 and 4 give the target set count,
        ' and 5 to 7 are set sizes, where 6 and 7 exist only in some groups.
        i选择 = CInt(CType(ucontrols(0), NumericUpDown).Value)
        i回避 = CDbl(CType(ucontrols(1), NumericUpDown).Value / 100)
        安全值下限 = CDbl(CType(ucontrols(2), NumericUpDown).Value / 100)
        ' The band from i回避 to 安全值下限 must not be empty; for example, 30 and 20 would reject every
        ' set, so the run is refused.
        If 安全值下限 < i回避 Then
            MsgBox(StringResources.StringTable.GetString(65308), , Nothing) : Exit Sub
        End If
        i预计期数 = CInt(CType(ucontrols(3), NumericUpDown).Value)
        i推荐期数 = CInt(CType(ucontrols(4), NumericUpDown).Value)
        缩水数组(0) = CInt(CType(ucontrols(5), NumericUpDown).Value)

        缩水列.SortMode = DataGridViewColumnSortMode.NotSortable
        ' 缩水数组 grows to two or three entries only when the group has those extra controls; only
        ' entry 0 is used below.
        If ucontrols.Count > 6 Then Array.Resize(缩水数组, 2) : 缩水数组(1) = CInt(CType(ucontrols(6), NumericUpDown).Value)
        If ucontrols.Count > 7 Then Array.Resize(缩水数组, 3) : 缩水数组(2) = CInt(CType(ucontrols(7), NumericUpDown).Value)

        ucontrols = 找控件组(gbx, StringResources.StringTable.GetString(63846))
        If ucontrols.Length > 0 Then
            ' With no matching ComboBox the 胆码 text stays empty.
            d胆码 = CType(ucontrols(0), ComboBox).Text
        Else
            d胆码 = ""
        End If
        ucontrols = 找控件组(gbx, StringResources.StringTable.GetString(64156))
        b推荐 = CType(ucontrols(0), CheckBox).Checked
        b推荐 = CType(ucontrols(0), CheckBox).Checked
        ' The last matching CheckBox turns duplicate filtering on; if there is only one box, that
        ' same box sets both flags.
        d备案选项卡 = CType(ucontrols.Last, CheckBox).Checked

        选项卡 = CType(找控件组(d投注页, "选项卡")(0), TabControl)

        ' The caption doubles as run state: the loop below polls it, so clicking again while
        ' running sets it back and ends the loop at its next check.
        If 按钮.Text = "停止出号" Then
            按钮.Text = "开始出号"
            选项卡.TabPages.Clear()
        Else
            按钮.Text = "停止出号"
            选择列.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            选择列.Width = 23

            选项卡.TabPages.Clear()
            ' The bound is inclusive, so i推荐期数 = 2 gives three tabs; the first has seven data
            ' columns plus the check column, the others four plus it.
            For k0 As Integer = 0 To i推荐期数
                DGV = New DataGridView
                DGV.Dock = DockStyle.Fill
                DGV.AllowUserToAddRows = False
                DGV.AllowUserToResizeRows = False
                DGV.RowHeadersVisible = False
                DGV.SelectionMode = DataGridViewSelectionMode.CellSelect
                DGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                DGV.BackgroundColor = Color.White
                If k0 = 0 Then
                    ss = {StringResources.StringTable.GetString(53114), StringResources.StringTable.GetString(65376), StringResources.StringTable.GetString(65386), StringResources.StringTable.GetString(65396), StringResources.StringTable.GetString(65420), StringResources.StringTable.GetString(58748), StringResources.StringTable.GetString(65432)}
                    选项卡.TabPages.Add("一轮方案")
                Else
                    ss = {StringResources.StringTable.GetString(53114), StringResources.StringTable.GetString(65420), StringResources.StringTable.GetString(58748), StringResources.StringTable.GetString(65432)}
                    选项卡.TabPages.Add("第" & k0 & "次分手")
                End If
                选择列.HeaderText = "选择"
                选择列.Name = 选择列.HeaderText
                ' Clones are added because a column object can belong to only one grid, while the
                ' same template is reused for every tab.
                DGV.Columns.Add(选择列.Clone)
                For k1 = 0 To ss.Length - 1
                    If ss(k1) = StringResources.StringTable.GetString(65396) Then 缩水列.AutoSizeMode = DataGridViewAutoSizeColumnMode.ColumnHeader Else 缩水列.AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    缩水列.HeaderText = ss(k1)
                    缩水列.Name = 缩水列.HeaderText
                    DGV.Columns.Add(缩水列.Clone)
                Next
                选项卡.TabPages(选项卡.TabPages.Count - 1).Controls.Add(DGV)
            Next
            s3预计期数 = CInt(i预计期数 ^ i推荐期数)
            d1序 = 0

            ' Only the first tab's grid receives rows in this handler.
            DGV = CType(选项卡.TabPages(0).Controls(0), DataGridView)

            ' k2 counts accepted sets: each rejected set decrements it, so the loop keeps trying
            ' until s3预计期数 sets have passed.
            For k2 As Integer = 1 To s3预计期数
                If 按钮.Text = "开始出号" Then

                    ToolStripStatusLabel1.Text = s投注方案 & ":停止出号!"
                    Exit Sub
                End If
                d1序 += 1
                i数1 = 0
                s大底 = ""
                ' A negative argument to Rnd reseeds VB's generator with that value, so the random
                ' sequence after this call is repeatable for each index d1序, which is stored in
                ' the row.
                Rnd(-d1序)
                d3号码时.Clear()
                If 星数 = 4 Then
                    ' The window is the last i选择 rows of dgv奖号; column 1 holds the draw, reduced
                    ' by 按位取号1 with ComboBox26's text when 星数 is 4.
                    For k3 As Integer = dgv奖号.RowCount - i选择 To dgv奖号.RowCount - 1
                        s选择 = dgv奖号.Item(1, k3).Value.ToString
                        s选择 = 按位取号1(s选择, ComboBox26.Text)
                        d3号码时.Add(s选择)
                    Next
                Else
                    For k3 As Integer = dgv奖号.RowCount - i选择 To dgv奖号.RowCount - 1
                        s选择 = dgv奖号.Item(1, k3).Value.ToString
                        d3号码时.Add(s选择)
                    Next
                End If
                ' One set is built per seed and measured against every draw. The loop runs one pass
                ' past the last draw, and hits are only counted while k4 < Count.
                缩水后备选 = 产生随机大底(缩水数组(0))
                s大底 = Join(缩水后备选, ",")
                For k4 As Integer = 0 To d3号码时.Count
                    If k4 < d3号码时.Count Then
                        s选择 = d3号码时(k4)
                    End If
                    If k4 < d3号码时.Count AndAlso 缩水后备选.Contains(s选择) Then '在大底里判断是否中了
                        i数1 += 1
                    End If
                    ' Stops early once the rate already exceeds the upper bound, or when hits on
                    ' every remaining draw still could not reach the lower bound; for example,
                    ' with i选择 = 10, i回避 = 0.3 and zero hits at k4 = 7, (0 + 2) / 10 = 0.2, so the
                    ' set is dropped.
                    d1值 = i数1 / i选择
                    If d1值 > 安全值下限 Then Exit For
                    d1值 = (i数1 + (d3号码时.Count - 1 - k4)) / i选择
                    If d1值 < i回避 Then Exit For
                Next
                数3 = i数1 / i选择
                If d备案选项卡 Then
                    ' With duplicate filtering on, a set whose joined text was already accepted
                    ' counts as a rejection; d备案 is local, so filtering spans only this run.
                    If 数3 >= i回避 AndAlso 数3 <= 安全值下限 AndAlso Not d备案.ContainsKey(s大底) Then
                        ' The five values fill the first five columns: the check box, a running
                        ' row number, the seed d1序, the rate as a percentage, and the set; the
                        ' first tab's remaining columns stay empty.
                        DGV.Rows.Add(True, DGV.RowCount + 1, d1序, Format(数3, "0.0%"), s大底)
                        ToolStripStatusLabel1.Text = s投注方案 & ":开始出号!---第" & k2 & "手---剩余" & s3预计期数 - k2 & "期"
                        d备案.Add(s大底, 0)
                    Else
                        k2 -= 1
                    End If
                Else
                    If 数3 >= i回避 AndAlso 数3 <= 安全值下限 Then
                        DGV.Rows.Add(True, DGV.RowCount + 1, d1序, Format(数3, "0.0%"), s大底)
                        ToolStripStatusLabel1.Text = s投注方案 & ":开始出号!---第" & k2 & "手---剩余" & s3预计期数 - k2 & "期"
                    Else
                        k2 -= 1
                    End If
                End If


                ' Lets the UI process clicks and repaint during the loop; without it the stop
                ' click would not be seen until the loop ended.
                Application.DoEvents()

            Next

            按钮.Text = "开始出号"
            选项卡.Tag = dgv奖号(0, dgv奖号.RowCount - i选择).Value.ToString
        End If

    End Sub

    '将大底号码按所含次数分类
    Private Function 大底按次数统计分类(大底() As String) As Object()
        ' Counts each number 0 to 999 across all space-separated entries, then groups numbers by
        ' count, highest first. The result pairs the counts array with a list of number lists at
        ' matching indexes; for example, {"01 02", "02 03"} gives counts {2, 1, 0} with groups
        ' {02}, {01, 03} and every other number. Tokens are used directly as array indexes, so
        ' each must convert to an integer from 0 to 999.
        Dim d次数(999) As Integer
        Dim d分类 As New List(Of List(Of String))
        Dim d分类内 As New List(Of String)
        Dim d次数集 As New List(Of Integer)

        Dim 号码 As String

        For k0 As Integer = 0 To 大底.Length - 1
            号码 = 大底(k0)
            Dim n1() As String = 号码.Split(" ")
            For k1 As Integer = 0 To n1.Length - 1
                d次数(n1(k1)) += 1
            Next
        Next
        For k0 As Integer = 0 To d次数.Length - 1
            If Not d次数集.Contains(d次数(k0)) Then d次数集.Add(d次数(k0))
        Next
        d次数集.Sort()
        d次数集.Reverse()

        For k1 As Integer = 0 To d次数集.Count - 1
            d分类内.Clear()
            For k2 As Integer = 0 To d次数.Length - 1
                If d次数(k2) = d次数集(k1) Then
                    ' Format "00" pads to two digits; numbers above 99 keep all three.
                    d分类内.Add(Format(k2, "00"))
                End If
            Next
            ' A copy is stored because d分类内 is cleared and reused for the next count.
            d分类.Add(New List(Of String)(d分类内))
        Next
        Return New Object() {d次数集.ToArray, d分类}

    End Function

    Private Sub CheckBox165_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox165.CheckedChanged
        ' Timer1 starts only when the lottery name matches; unchecking always stops it.
        If CheckBox165.Checked Then
            If Updater.彩票名称.Contains("低频PK10") Then
                更新时间点 = Now
                Timer1.Start()
            End If
        Else
            Timer1.Stop()
        End If
    End Sub

    Private Sub 帮助说明ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 帮助说明ToolStripMenuItem.Click
        ' The help file is expected in the program's startup folder.
        Help.ShowHelp(Me, Application.StartupPath & "\帮助16.chm")
    End Sub

    ''' <summary>
    ''' Builds four groups from the previous draw, one six-digit string per character, each a run of
    ''' consecutive digits wrapping after 9. The runs start at the digit, the digit + 5, 9 minus the
    ''' digit, and 10 minus the digit, all mod 10; for 7 these give 789012, 234567, 234567 and
    ''' 345678.
    ''' </summary>
    Private Function 一键出号(上期奖号 As String) As String()()
        Dim a号码 As Integer

        Dim d0占位 As New List(Of String)
        Dim d当前期号码时 As New List(Of String)
        Dim 可出号数组 As New List(Of String())
        d当前期号码时.Clear()

        For k0 = 0 To 上期奖号.Length - 1
            d0占位.Clear()
            ' Val on a non-digit character yields 0, so such a character produces the same strings
            ' as 0.
            a号码 = Val(上期奖号(k0))
            For k00 = 0 To 5
                d0占位.Add((a号码 + k00) Mod 10)
            Next
            d当前期号码时.Add(Join(d0占位.ToArray, ""))
        Next

        可出号数组.Add(d当前期号码时.ToArray)
        d当前期号码时.Clear()

        For k0 = 0 To 上期奖号.Length - 1
            d0占位.Clear()
            a号码 = Val(上期奖号(k0))
            a号码 = (a号码 + 5) Mod 10
            For k00 = 0 To 5
                d0占位.Add((a号码 + k00) Mod 10)
            Next
            d当前期号码时.Add(Join(d0占位.ToArray, ""))
        Next
        可出号数组.Add(d当前期号码时.ToArray)
        d当前期号码时.Clear()

        For k0 = 0 To 上期奖号.Length - 1
            d0占位.Clear()
            a号码 = Val(上期奖号(k0))
            a号码 = 9 - a号码
            For k00 = 0 To 5
                d0占位.Add((a号码 + k00) Mod 10)
            Next
            d当前期号码时.Add(Join(d0占位.ToArray, ""))
        Next
        可出号数组.Add(d当前期号码时.ToArray)
        d当前期号码时.Clear()


        For k0 = 0 To 上期奖号.Length - 1
            d0占位.Clear()
            a号码 = Val(上期奖号(k0))
            a号码 = (10 - a号码) Mod 10
            For k00 = 0 To 5
                d0占位.Add((a号码 + k00) Mod 10)
            Next
            d当前期号码时.Add(Join(d0占位.ToArray, ""))
        Next
        可出号数组.Add(d当前期号码时.ToArray)

        ' The four groups always come in the same order: shift 0, shift 5, nine-minus, ten-minus.
        Return 可出号数组.ToArray
    End Function

    Private Sub 注册须知ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 注册须知ToolStripMenuItem.Click
        代理规则.ShowDialog()
    End Sub
    Private Sub 软件教程ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 软件教程ToolStripMenuItem.Click
        ' Opens the tutorial page with the system's default handler.
        Process.Start("https://www.bilibili.com/video/BV1Ab411c7Ex")
    End Sub

    ''' <summary>
    ''' Pastes numbers from the clipboard into the group's dgv02 grid, each row tagged with the
    ''' ComboBox text and a checked flag. If the first parsed item contains a comma, each item
    ''' becomes its own row; otherwise all items are joined with commas into a single row.
    ''' </summary>
    Private Sub Button419_Click(sender As Object, e As EventArgs) Handles Button419.Click, Button69.Click, Button39.Click, Button423.Click, Button424.Click, Button425.Click, Button426.Click, Button427.Click, Button428.Click, Button429.Click, Button430.Click, Button432.Click, Button433.Click
        Dim 按钮 = CType(sender, Button)
        Dim gbx = CType(按钮.Parent, GroupBox)
        Dim 用DGV = CType(找控件(gbx, "dgv02"), DataGridView)
        Dim 下拉 = CType(找控件组(gbx, StringResources.StringTable.GetString(63846))(0), ComboBox)
        With 用DGV
            Dim s文本 = My.Computer.Clipboard.GetText

            Dim s数字() As String = 返回数字数组(True, s文本, "没有找到数字!")

            If s数字(0).Contains(",") Then
                For k0 As Integer = 0 To s数字.Length - 1
                    If 免费版 Then
                        ' The check runs before each add, so the free version stops once the grid
                        ' already holds two rows.
                        If 用DGV.RowCount >= 2 Then MsgBox(StringResources.StringTable.GetString(65084), , Nothing) : Exit Sub
                    End If
                    .Rows.Add(s数字(k0), 下拉.Text, True)
                Next

            Else
                If 免费版 Then
                    If 用DGV.RowCount >= 2 Then MsgBox(StringResources.StringTable.GetString(65084), , Nothing) : Exit Sub
                End If
                .Rows.Add(Join(s数字, ","), 下拉.Text, True)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same paste, but always one row per parsed item; the free-version cap of five rows applies
    ''' only to groups whose caption contains a space.
    ''' </summary>
    Private Sub Button420_Click(sender As Object, e As EventArgs) Handles Button434.Click, Button431.Click
        Dim 按钮 = CType(sender, Button)
        Dim gbx = CType(按钮.Parent, GroupBox)
        Dim 用DGV = CType(找控件(gbx, "dgv02"), DataGridView)
        Dim 下拉 = CType(找控件组(gbx, StringResources.StringTable.GetString(63846))(0), ComboBox)
        With 用DGV
            Dim s文本 = My.Computer.Clipboard.GetText
            Dim s数字() As String = 返回数字数组(True, s文本, " ")

            For k0 As Integer = 0 To s数字.Length - 1
                If 免费版 Then
                    If gbx.Text.Contains(" ") Then
                        If 用DGV.RowCount >= 5 Then MsgBox(StringResources.StringTable.GetString(64200), , Nothing) : Exit Sub
                    End If
                End If
                .Rows.Add(s数字(k0), 下拉.Text, True)
            Next
        End With
    End Sub


End Class
