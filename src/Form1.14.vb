' Manages the dgv交集工具 grid of pasted number lists: two paste buttons parse a text box with 返回数字数组
' and append a row whose column 4 holds the joined numbers and column 5 their count. The
' intersection buttons take column 4 of every row with a non-empty column 0 and split it on
' spaces. They pass the lists to 求交集, 分组交集 or 求连续错误交集 and show the result in TextBox29 and its
' length in TextBox123. Timer3 reschedules itself every 20 seconds to refresh the announcement and
' server time, and Timer4 scrolls that announcement in Label652. The account menu items check the
' stored login before calling 用户登录.
Imports System.Threading
Imports System.Text
Imports 概率论
Imports System.Security.Cryptography

Partial Public Class Form1
    Inherits Form

#Region "彩果 时间 打包 软件更新 2017-2-5 全局反组装"

#End Region

#Region " 分组交集 2016-6-13 库  "

#End Region

    ''' <summary>
    ''' Puts TextBox141's text on the clipboard, followed by one line built from columns 0 and 1 of
    ''' the last dgv奖号 row. An empty TextBox141 returns before anything is read.
    ''' </summary>
    Private Sub Button458_Click(sender As Object, e As EventArgs) Handles Button458.Click
        Dim 结果 As New StringBuilder
        If TextBox141.Text = "" Then Exit Sub
        结果.AppendLine(TextBox141.Text)
        结果.AppendLine(StringResources.StringTable.GetString(66552) & dgv奖号(0, dgv奖号.RowCount - 1).Value.ToString & StringResources.StringTable.GetString(66560) & dgv奖号(1, dgv奖号.RowCount - 1).Value.ToString & StringResources.StringTable.GetString(65780))
        My.Computer.Clipboard.SetText(结果.ToString)
    End Sub

    ''' <summary>
    ''' Button461 and Button462 differ only in their source text box and clear checkbox. Clearing
    ''' also resets 粘贴大底数, so row labels restart at 1.
    ''' </summary>
    Private Sub Button461_Click(sender As Object, e As EventArgs) Handles Button461.Click
        With dgv交集工具
            If CheckBox172.Checked Then
                dgv交集工具.Rows.Clear()
                粘贴大底数 = 0
            End If
            Dim 大底 As String = TextBox50.Text
            Dim 号码() As String = 返回数字数组(True, 大底, StringResources.StringTable.GetString(64616))
            ' The row limit is checked after any clear and before 粘贴大底数 is incremented, so a
            ' rejected paste uses up no label number.
            If 免费版 Then
                If .RowCount >= 5 Then
                    MsgBox(StringResources.StringTable.GetString(64200))
                    Exit Sub
                End If
            End If
            粘贴大底数 += 1
            ' Contains compares whole array elements, so TextBox41's text must equal one parsed
            ' number exactly. A row without a match gets the other marker and a red background.
            If CheckBox226.Checked Then
                If 号码.Contains(TextBox41.Text) Then
                    ' Column 2 takes RowCount + 1 before the add, which is the new row's 1-based
                    ' position. With 2 rows already present, column 2 becomes 3, while the label
                    ' suffix follows 粘贴大底数 and can differ from it after rows are removed.
                    .Rows.Add(StringResources.StringTable.GetString(64322), StringResources.StringTable.GetString(64322), .RowCount + 1, StringResources.StringTable.GetString(53692) & 粘贴大底数, Join(号码, StringResources.StringTable.GetString(64374)), 号码.Length, StringResources.StringTable.GetString(65044))
                Else
                    .Rows.Add(StringResources.StringTable.GetString(64322), StringResources.StringTable.GetString(64322), .RowCount + 1, StringResources.StringTable.GetString(53692) & 粘贴大底数, Join(号码, StringResources.StringTable.GetString(64374)), 号码.Length, StringResources.StringTable.GetString(65050))
                    .Rows(.RowCount - 1).DefaultCellStyle.BackColor = Color.Red
                End If
            Else
                .Rows.Add(StringResources.StringTable.GetString(64322), StringResources.StringTable.GetString(64322), .RowCount + 1, StringResources.StringTable.GetString(53692) & 粘贴大底数, Join(号码, StringResources.StringTable.GetString(64374)), 号码.Length, "")
            End If
            TabControl2.SelectedTab = TabPage3
        End With
    End Sub

    Private Sub Button462_Click(sender As Object, e As EventArgs) Handles Button462.Click
        With dgv交集工具
            If CheckBox187.Checked Then
                dgv交集工具.Rows.Clear()
                粘贴大底数 = 0
            End If
            Dim 大底 As String = TextBox51.Text
            Dim 号码() As String = 返回数字数组(True, 大底, StringResources.StringTable.GetString(64616))
            If 免费版 Then
                If .RowCount >= 5 Then
                    MsgBox(StringResources.StringTable.GetString(64200))
                    Exit Sub
                End If
            End If
            粘贴大底数 += 1
            If CheckBox226.Checked Then
                If 号码.Contains(TextBox41.Text) Then
                    .Rows.Add(StringResources.StringTable.GetString(64322), StringResources.StringTable.GetString(64322), .RowCount + 1, StringResources.StringTable.GetString(53692) & 粘贴大底数, Join(号码, StringResources.StringTable.GetString(64374)), 号码.Length, StringResources.StringTable.GetString(65044))
                Else
                    .Rows.Add(StringResources.StringTable.GetString(64322), StringResources.StringTable.GetString(64322), .RowCount + 1, StringResources.StringTable.GetString(53692) & 粘贴大底数, Join(号码, StringResources.StringTable.GetString(64374)), 号码.Length, StringResources.StringTable.GetString(65050))
                    .Rows(.RowCount - 1).DefaultCellStyle.BackColor = Color.Red
                End If
            Else
                .Rows.Add(StringResources.StringTable.GetString(64322), StringResources.StringTable.GetString(64322), .RowCount + 1, StringResources.StringTable.GetString(53692) & 粘贴大底数, Join(号码, StringResources.StringTable.GetString(64374)), 号码.Length, "")
            End If
            TabControl2.SelectedTab = TabPage3
        End With
    End Sub

    ''' <summary>
    ''' Both radio buttons raise this handler, so Button155 follows RadioButton147 whichever one
    ''' changes.
    ''' </summary>
    Private Sub RadioButton147_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton148.CheckedChanged, RadioButton147.CheckedChanged
        If RadioButton147.Checked Then
            Button155.Enabled = True
        Else
            Button155.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Rows with a non-empty column 0 are split by column 1: a non-empty column 1 goes to lst选中.
    ''' Only lst选中 reaches 求交集, along with 0 and Count - 1 as its bounds, for example 0 and 2 for
    ''' three selected rows.
    ''' </summary>
    Private Sub Button463_Click(sender As Object, e As EventArgs) Handles Button463.Click
        Dim lst选中 As New List(Of String())
        Dim lst未选 As New List(Of String())
        Dim 交集() As String
        With dgv交集工具
            For i As Integer = 0 To .RowCount - 1
                If CStr(.Rows(i).Cells(0).Value) <> "" Then
                    If CStr(.Rows(i).Cells(1).Value) <> "" Then
                        lst选中.Add(.Rows(i).Cells(4).Value.ToString.Split(" "c))
                    Else
                        lst未选.Add(.Rows(i).Cells(4).Value.ToString.Split(" "c))
                    End If
                End If
            Next
            交集 = 求交集(lst选中, 0, lst选中.Count - 1)
            TextBox29.Text = Join(交集, StringResources.StringTable.GetString(64374))
            TextBox123.Text = 交集.Length.ToString
        End With
    End Sub

    ''' <summary>
    ''' Lists the column 1 values of dgv条件提取 that do not appear in column 1 of dgv提取结果, keeping
    ''' their row order and repeats. For example, {01,02} against {01,03,03} gives 03,03.
    ''' </summary>
    Private Sub Button464_Click(sender As Object, e As EventArgs) Handles Button464.Click
        Dim dic结果 As New Dictionary(Of String, Integer)
        Dim lst缺少 As New List(Of String)
        Dim 号码 As String
        With dgv提取结果
            For i As Integer = 0 To .RowCount - 1
                号码 = .Rows(i).Cells(1).Value.ToString
                If Not dic结果.ContainsKey(号码) Then dic结果.Add(号码, 0)
            Next
        End With
        With dgv条件提取
            For j As Integer = 0 To .RowCount - 1
                号码 = .Rows(j).Cells(1).Value.ToString
                If Not dic结果.ContainsKey(号码) Then lst缺少.Add(号码)
            Next
        End With
        ' The clipboard is written only when something is missing, so a full match leaves it
        ' unchanged.
        If lst缺少.Count > 0 Then My.Computer.Clipboard.SetText(Join(lst缺少.ToArray, StringResources.StringTable.GetString(64798)))
    End Sub

    Private Sub TextBox135_TextChanged(sender As Object, e As EventArgs)

    End Sub

#Region " 左上标奖复选 玩 2016-9-5 库 联动"
    Private Sub TextBox94_TextChanged(sender As Object, e As EventArgs) Handles TextBox94.TextChanged
        Dim 标奖 As String = TextBox94.Text
        ' Button58 is clicked only once the text is exactly 星数 characters long and numeric. With
        ' 星数 = 3, "12" and "12a" are ignored and "123" fires it.
        If 标奖.Length <> 星数 Or Not IsNumeric(标奖) Then Exit Sub
        Button58.PerformClick()
    End Sub
#End Region

#Region " 以下是5个分组交集的算法，分组交叠，一组一组交集 2016-6-21库"
    ''' <summary>
    ''' Cuts lst大底 into consecutive groups of 每N个分一组 lists and intersects each group with the
    ''' per-group bounds. It then intersects the group results with the total bounds.
    ''' </summary>
    Private Function 分组交集(lst大底 As List(Of String()), 每N个分一组 As Integer, 每组下限 As Integer, 每组上限 As Integer, 总下限 As Integer, 总上限 As Integer) As String()
        Dim lst当前组 As New List(Of String())
        Dim lst各组交集 As New List(Of String())
        Dim lst分组 As New List(Of List(Of String()))
        Dim 交集() As String
        For i As Integer = 0 To lst大底.Count - 1
            lst当前组.Add(lst大底(i))
            ' Only full groups are formed: with 7 lists and N = 3, lists 0-2 and 3-5 become groups
            ' and list 6 is dropped. An N of 0 or less never matches the count, so no group is
            ' formed.
            If lst当前组.Count = 每N个分一组 Then
                ' A copy is stored because lst当前组 is cleared on the next line, which would
                ' otherwise empty the stored group.
                lst分组.Add(New List(Of String())(lst当前组))
                lst当前组.Clear()
            End If
        Next
        For j As Integer = 0 To lst分组.Count - 1
            lst当前组 = lst分组(j)
            交集 = 求交集(lst当前组, 每组下限, 每组上限)
            lst各组交集.Add(CType(交集.Clone, String()))
        Next
        ' lst每组交集 gets its own list holding the per-group results, which the field keeps after
        ' this call returns.
        lst每组交集 = New List(Of String())(lst各组交集)
        交集 = 求交集(lst各组交集, 总下限, 总上限)
        Return 交集
    End Function
#End Region

#Region " 分组交集 2016-6-13 库  "
    Private Sub Button465_Click(sender As Object, e As EventArgs) Handles Button465.Click
        Dim 每N个分一组 As Integer = CInt(NumericUpDown305.Value)
        Dim 每组下限 As Integer = CInt(NumericUpDown306.Value)
        Dim 每组上限 As Integer = CInt(NumericUpDown307.Value)
        ' 总下限 comes from NumericUpDown309 and 总上限 from NumericUpDown308, the reverse of their
        ' numbering.
        Dim 总下限 As Integer = CInt(NumericUpDown309.Value)
        Dim 总上限 As Integer = CInt(NumericUpDown308.Value)
        Dim lst大底 As New List(Of String())
        Dim 交集() As String
        With dgv交集工具
            For i As Integer = 0 To .RowCount - 1
                If CStr(.Rows(i).Cells(0).Value) <> "" Then
                    lst大底.Add(.Rows(i).Cells(4).Value.ToString.Split(" "c))
                End If
            Next
        End With
        交集 = 分组交集(lst大底, 每N个分一组, 每组下限, 每组上限, 总下限, 总上限)
        TextBox29.Text = Join(交集, StringResources.StringTable.GetString(64374))
        TextBox123.Text = 交集.Length.ToString
    End Sub
#End Region

#Region " 连续错误交集 2016-6-25 库  "
    ''' <summary>
    ''' Collects the same checked rows as the other intersection buttons and passes NumericUpDown310
    ''' and NumericUpDown311 to 求连续错误交集.
    ''' </summary>
    Private Sub Button466_Click(sender As Object, e As EventArgs) Handles Button466.Click
        Dim 参数1 As Integer = CInt(NumericUpDown310.Value)
        Dim 参数2 As Integer = CInt(NumericUpDown311.Value)
        Dim lst大底 As New List(Of String())
        Dim 交集() As String
        With dgv交集工具
            For i As Integer = 0 To .RowCount - 1
                If CStr(.Rows(i).Cells(0).Value) <> "" Then
                    lst大底.Add(.Rows(i).Cells(4).Value.ToString.Split(" "c))
                End If
            Next
            交集 = 求连续错误交集(lst大底, 参数1, 参数2)
            TextBox29.Text = Join(交集, StringResources.StringTable.GetString(64374))
            TextBox123.Text = 交集.Length.ToString
        End With
    End Sub
#End Region

    ''' <summary>
    ''' Writes each checked row to its own file in the chosen folder, named from that row's column
    ''' 2. Existing files are overwritten in the system default encoding.
    ''' </summary>
    Private Sub Button562_Click(sender As Object, e As EventArgs) Handles Button562.Click
        Dim lst大底 As New List(Of String)
        Dim 大底 As String
        Dim 号码() As String
        Dim 行 As New List(Of Integer)
        For i As Integer = 0 To dgv交集工具.Rows.Count - 1
            ' Row indices are kept in 行 so each file name is read from the same row its numbers
            ' came from.
            If CStr(dgv交集工具(0, i).Value) <> "" Then lst大底.Add(dgv交集工具(4, i).Value.ToString) : 行.Add(i)
        Next
        Dim fbd As New FolderBrowserDialog
        ' Rows are gathered before the dialog, and cancelling writes nothing.
        If fbd.ShowDialog = DialogResult.Cancel Then Exit Sub
        For j As Integer = 0 To lst大底.Count - 1
            大底 = lst大底(j)
            号码 = 返回数字数组(True, 大底, StringResources.StringTable.GetString(64616))
            My.Computer.FileSystem.WriteAllText(fbd.SelectedPath & StringResources.StringTable.GetString(63436) & dgv交集工具(2, 行(j)).Value.ToString & StringResources.StringTable.GetString(64912), Join(号码, StringResources.StringTable.GetString(64374)), False, Encoding.Default)
        Next
    End Sub

    ''' <summary>
    ''' 公告 is the announcement currently scrolling, and Timer4 uses it to know when to restart.
    ''' </summary>
    Private 公告 As String
    ''' <summary>
    ''' Counts consecutive Timer3 ticks on which 返回服务器时间 returned its fallback value.
    ''' </summary>
    Private 断网次数 As Integer

    ''' <summary>
    ''' Reads the page as a whole number of seconds and adds it to a base time parsed from the
    ''' string table. Any failure, whether in the fetch, CInt or the parse, sets _currentTime to the
    ''' fixed fallback that Timer3 compares against.
    ''' </summary>
    Private Function 返回服务器时间() As DateTime
        Dim 源码 As String
        Dim 网页 As New UpdateHelper.返回网页源码
        Try
            源码 = 网页.返回网页源码(StringResources.StringTable.GetString(67020), Encoding.UTF8)
            _currentTime = DateTime.Parse(StringResources.StringTable.GetString(67126)).AddSeconds(CInt(源码))
        Catch ex As Exception
            _currentTime = DateTime.Parse("2016-11-1")
        End Try
        Return _currentTime
    End Function

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        ' Timer3 stops while its network calls run, so ticks cannot pile up.
        Timer3.Stop()
        '获取最新公告
        用户登录.获取公告()
        ' The comparison uses .Date, so it matches the midnight fallback value.
        If 返回服务器时间.Date = DateTime.Parse("2016-11-1") Then
            断网次数 += 1
        Else
            断网次数 = 0
        End If
        '判断是否断网
        If 断网次数 >= 3 Then
            ' The thread starts before MsgBox because the modal box blocks this thread. 断网次数 is
            ' not reset here, so every later failing tick repeats both steps.
            Dim t As New Thread(AddressOf ExitAfterDelay)
            t.Start()
            MsgBox("破解版,请勿相信!")
        End If
        ' Timer4 is paused while the label is replaced, and the text changes only when the
        ' announcement differs, so an unchanged one keeps scrolling from where it is.
        Timer4.Stop()
        If 公告 <> 用户登录.公告 Then
            公告 = 用户登录.公告
            Label652.Text = 用户登录.公告
        End If
        Timer4.Start()
        Timer3.Interval = 20000
        Timer3.Start()
    End Sub
    Private 滚动位置 As Integer
    ''' <summary>
    ''' While Left is 23 or more, the label moves 10 px per tick; after that, each tick drops one
    ''' leading character. Starting at 980, it takes 96 moves to reach 20; a 5-character 公告 then
    ''' takes 5 trims before it resets to 980 with full text.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        ' Nothing scrolls until an announcement has arrived.
        If 公告 Is Nothing OrElse 公告 = "" Then Exit Sub
        Timer4.Stop()
        Dim even As String = Label652.Text
        If Label652.Left >= 23 Then
            Label652.Left -= 10
        Else
            滚动位置 += 1
            Label652.Text = even.Substring(1, even.Length - 1)
            If 滚动位置 >= 公告.Length Then
                滚动位置 = 0
                Label652.Left = 980
                Label652.Text = 公告
            End If
        End If
        Timer4.Start()
    End Sub

#Region " 充值 2016-6-21 run"
    Private Sub 充值ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 充值ToolStripMenuItem.Click
        ' Each account item needs both stored credentials and a successful refresh from 获取用户信息
        ' before it acts.
        If 用户登录.成功用户名 = "" OrElse 用户登录.成功密码 = "" Then
            MsgBox(StringResources.StringTable.GetString(66974))
        Else
            If 用户登录.获取用户信息(用户登录.成功用户名, 用户登录.成功密码, False) Then 用户登录.充值()
        End If
    End Sub
#End Region

#Region " 查看付费记录 2016-6-21 run"
    Private Sub 付费记录ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 付费记录ToolStripMenuItem.Click
        If 用户登录.成功用户名 = "" OrElse 用户登录.成功密码 = "" Then
            MsgBox(StringResources.StringTable.GetString(66974))
        Else
            If 用户登录.获取用户信息(用户登录.成功用户名, 用户登录.成功密码, False) Then 用户登录.查看收支记录()
        End If
    End Sub
#End Region

#Region " 复制邀请码 2016-6-21 run"
    Private Sub 复制邀请码ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 复制邀请码ToolStripMenuItem.Click
        If 用户登录.成功用户名 = "" OrElse 用户登录.成功密码 = "" Then
            MsgBox(StringResources.StringTable.GetString(66974))
        Else
            ' SetText throws on an empty invite code, and the Catch then hides it. The
            ' confirmation box appears only after a successful copy.
            Try
                My.Computer.Clipboard.SetText(用户登录.成功邀请码)
                MsgBox(StringResources.StringTable.GetString(66988) & 用户登录.成功邀请码 & StringResources.StringTable.GetString(67002))
            Catch ex As Exception
            End Try
        End If
    End Sub
#End Region

End Class
