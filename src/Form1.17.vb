' Loads number sets into dgv大底走势导入 from the clipboard or from text files, scores each set against
' the latest draws in dgv奖号, and redraws dgv大底走势 as a history by period. 统计大底走势 (run by Button582)
' first sorts by column 0. It then fills each row's statistics cells, keeps the row's hit markers
' for each period in its Tag, and fills lst大底统计期号 once. Finally it sorts by the column chosen in
' ComboBox103. That last sort raises Sorted, which calls 显示大底走势历史详情 for any column but 0, so the
' history grid is built from the Tags and period ids left by the latest statistics run. The combo
' and radio handlers re-sort the same way, and the history grid's mouse handlers act on its two
' marker rows above the six statistic rows.
Imports System.Text.RegularExpressions
Imports System.Math
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.IO.Compression
Imports System.Xml.Serialization
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Drawing.Imaging
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "大底走势"
    ''' <summary>
    ''' Counter behind the "合并1", "合并2", … row names given to clipboard merges; nothing shown here
    ''' resets it.
    ''' </summary>
    Dim 粘贴大底数1 As Integer
    Private Sub Button436_Click(sender As Object, e As EventArgs) Handles Button436.Click
        '导入大底走势通过粘贴文本
        Dim dgv As DataGridView
        ' The grid is looked up inside the clicked button's GroupBox, so this handler serves
        ' whatever grid sits in that group.
        dgv = 找控件(CType(CType(sender, Button).Parent, GroupBox), "DataGridView")
        With dgv
            Dim tmp = My.Computer.Clipboard.GetText()
            Dim strs = 返回数字数组(True, tmp, False)
            For i As Integer = 0 To strs.Length - 1
                ' The free-version limit is checked before each item, so a paste can add rows
                ' until the grid holds 5 and then stop part way.
                If 免费版 Then
                    If .RowCount >= 5 Then
                        MsgBox("免费版提示", , ) '免费版
                        Exit Sub
                    End If
                End If
                .Rows.Add(strs(i), True)
            Next
        End With
    End Sub
    ''' <summary>
    ''' All five buttons share this handler; each one works on the grid and first ComboBox of its
    ''' own GroupBox.
    ''' </summary>
    Private Sub Button435_Click(sender As Object, e As EventArgs) Handles _
        Button435.Click, Button437.Click, Button438.Click, Button439.Click, Button440.Click
        '导入对比通过粘贴文本
        Dim group = CType(CType(sender, Button).Parent, GroupBox)
        Dim dgv As DataGridView = 找控件(group, "DataGridView")
        Dim 待对比 As ComboBox = CType(找控件组(CType(group, Control), "ComboBox")(0), System.Windows.Forms.ComboBox)
        With dgv
            Dim tmp = My.Computer.Clipboard.GetText()
            Dim strs = 返回数字数组(True, tmp, "对比组")
            For i As Integer = 0 To strs.Length - 1
                If 免费版 Then
                    ' The 5-row limit applies only when the group caption contains "对比组"; other
                    ' groups take every pasted item.
                    If group.Text.Contains("对比组") Then
                        If dgv.RowCount >= 5 Then
                            MsgBox("免费版提示", , ) '免费版
                            Exit Sub
                        End If
                    End If
                End If
                ' Each item is stored with the comparison combo's current text, so all rows from
                ' one paste share that label.
                .Rows.Add(strs(i), 待对比.Text, True)
            Next
        End With
    End Sub
    Private Sub Button580_Click(sender As Object, e As EventArgs) Handles Button580.Click
        OpenFileDialog4.ShowDialog()
    End Sub
    Private Sub Button579_Click(sender As Object, e As EventArgs) Handles Button579.Click
        ' Unlike the per-item checks in the other import handlers, this checks once, because the
        ' whole clipboard becomes a single row.
        If 免费版 Then
            If dgv大底走势导入.RowCount >= 5 Then
                MsgBox("免费版提示", , ) '免费版
                Exit Sub
            End If
        End If
        With dgv大底走势导入
            Dim strs() As String
            strs = 返回数字数组(True, My.Computer.Clipboard.GetText(), False)
            粘贴大底数1 += 1
            ' The row holds the next sequence number, the merge name, the numbers joined by ","
            ' and their count; column 0's sequence number is what the statistics sort restores.
            .Rows.Add(.RowCount + 1, "合并" & 粘贴大底数1, Join(strs, ","), strs.Length)
        End With
    End Sub
    Private Sub Button578_Click(sender As Object, e As EventArgs) Handles Button578.Click
        With dgv大底走势导入
            ' The selected rows are taken first: removing a row can change the selection.
            For Each r As DataGridViewRow In .SelectedRows.Cast(Of DataGridViewRow).ToList
                .Rows.Remove(r)
            Next
        End With
    End Sub
    Private Sub 统计大底走势()
        '大底走势
        Dim dic过滤重复 As New Dictionary(Of String, Integer) '过滤重复的号码
        Dim lst大底以外号码 As New List(Of String) '跟统计多少期对应 ,大底以外号
        ' Capped by the number of draws available, e.g. 25 draws with the spinner at 30 gives 25.
        Dim 统计期数 As Integer = CInt(Min(dgv奖号.RowCount, NumericUpDown大底走势统计期数.Value)) '统计期数和彩期数取小值,防止停盘的情况
        With dgv大底走势导入
            If .RowCount = 0 Then Exit Sub
            If 统计期数 < 10 Then MsgBox("大底走势统计期数小于10") : Exit Sub
            ' Sorting by column 0 puts rows in sequence order, and the Sorted handler returns
            ' early for column 0, so no history redraw runs mid-computation.
            dgv大底走势导入.Sort(dgv大底走势导入.Columns(0), ListSortDirection.Ascending)
            ' Only row 0 refills this list below, so it ends with one period id per draw examined,
            ' the same length as every row's Tag list.
            lst大底统计期号.Clear()
            For r As Integer = 0 To .RowCount - 1 '统计每行
                Dim 当前连中 As Integer = 0
                Dim 当前连不中 As Integer = 0
                Dim 最大连中 As Integer = 0
                Dim 最大连不中 As Integer = 0
                Dim 中奖期数 As Integer = 0
                Dim 近五期中奖 As Integer = 0
                Dim 近十期中奖 As Integer = 0
                Dim 近期趋势 As Double = 0
                dic过滤重复.Clear()
                lst大底以外号码.Clear()
                Dim 号码() As String = dgv大底走势导入.Rows(r).Cells("单元格中奖号码").Value.ToString.Split(" "c, ","c) '大底中奖号码 (pasted and opened rows join with ",", dropped and sent ones with " ")
                For i As Integer = 0 To 号码.Length - 1 '统计中奖号码,压入字典,
                    ' The dictionary is used as a set; duplicates are skipped, and doubled
                    ' separators leave an empty-string key.
                    If Not dic过滤重复.ContainsKey(号码(i)) Then dic过滤重复.Add(号码(i), 0)
                Next
                With dgv奖号
                    统计期数 = CInt(Min(.RowCount, NumericUpDown大底走势统计期数.Value)) '统计期数与展示期数取最小值,防止彩期数比设定少时
                    ' With 100 draws and 30 to examine, i runs from 70 to 99.
                    Dim 开始期数 = .RowCount - 统计期数
                    For i As Integer = 开始期数 To .RowCount - 1 '统计同期对比
                        If r = 0 Then lst大底统计期号.Add(.Rows(i).Cells(0).Value.ToString) '统计第一行时压入一次彩期
                        Dim 开奖号码 As String = .Rows(i).Cells(1).Value.ToString '开奖号码
                        ' When 星数 is 4 the draw is reduced by 按位取号1 before matching, so sets are
                        ' compared against that reduced form.
                        If 星数 = 4 Then '如果是取按位取号
                            开奖号码 = 按位取号1(开奖号码, ComboBox26.Text)
                        End If
                        If dic过滤重复.ContainsKey(开奖号码) Then '开奖号 出现在中奖号码字典中
                            当前连中 += 1
                            当前连不中 = 0       '开奖号码出现在中奖号码字典中，连续遗漏归零
                            中奖期数 += 1
                            If 最大连中 < 当前连中 Then 最大连中 = 当前连中
                            ' These two tests count hits among the last 10 (i ≥ 90 of 100) and
                            ' last 5 draws, which feed 近期趋势.
                            If i >= .RowCount - 10 Then 近十期中奖 += 1
                            If i >= .RowCount - 5 Then 近五期中奖 += 1
                            ' One marker per period, "*" for a hit and "" for a miss; the history
                            ' grid later turns each run of misses into a count.
                            lst大底以外号码.Add("*")
                        Else
                            当前连中 = 0
                            当前连不中 += 1
                            If 最大连不中 < 当前连不中 Then 最大连不中 = 当前连不中
                            lst大底以外号码.Add("") '不中用空白表示
                        End If
                    Next
                End With
                If 近十期中奖 = 0 Then '近十期没有中奖
                    近期趋势 = 0
                Else
                    近期趋势 = CDbl(Format(近五期中奖 / 近十期中奖, "0.00"))
                End If
                ' These four cells receive, in order, the trailing miss run, the longest miss run,
                ' the trailing hit run and the longest hit run.
                .Rows(r).Cells("单元格遗漏").Value = 当前连不中     '遗漏
                .Rows(r).Cells("单元格联中次数").Value = 最大连不中
                .Rows(r).Cells("单元格联不中次数").Value = 当前连中
                .Rows(r).Cells("单元格当前连不中次数").Value = 最大连中
                ' Hit percentage over the examined draws: 12 hits over 30 draws gives 40.
                .Rows(r).Cells("单元格中奖率").Value = CDbl(Format(中奖期数 * 100 / 统计期数, "0.00"))
                .Rows(r).Cells("单元格近期趋势").Value = 近期趋势
                ' A copy is stored because lst大底以外号码 is cleared and refilled for the next row.
                .Rows(r).Tag = New List(Of String)(lst大底以外号码)  ' 暂时把统计结果保存在TAG属性下 
            Next
        End With
        ' A column other than 0 here makes the Sorted handler rebuild the history grid.
        Me.dgv大底走势导入.Sort(Me.dgv大底走势导入.Columns(ComboBox103.Text), IIf(RadioButton171.Checked, ListSortDirection.Ascending, ListSortDirection.Descending)) '排序
    End Sub
    Private Sub 显示大底走势历史详情()
        Dim col As New DataGridViewTextBoxColumn
        Dim 偏差 As Integer
        Dim lst偏差数据 As New List(Of String)  '偏差值列表
        col.SortMode = DataGridViewColumnSortMode.NotSortable
        col.AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        With dgv大底走势
            .Columns.Clear()
            col.HeaderText = "彩期"
            col.Name = col.HeaderText
            col.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            col.Width = 78
            ' Column 0 holds period ids at a fixed width 78; the data columns added next size to
            ' their displayed cells.
            .Columns.Add(col.Clone)
            col.AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            For i = 0 To dgv大底走势导入.RowCount - 1 '添加列
                col.HeaderCell = New DataGridViewColumnHeaderCell   ' Mono's Clone shares the header cell
                col.HeaderText = dgv大底走势导入.Rows(i).Cells("单元格名称").Value.ToString
                col.Name = col.HeaderText
                .Columns.Add(col.Clone())
                ' The column Tag keeps the set's number string; clicking the "近四期" row copies it.
                .Columns(i + 1).Tag = dgv大底走势导入.Rows(i).Cells("单元格中奖号码").Value.ToString
            Next
            Try
                ' With no import rows, Rows(0) throws and the method stops here; the message shows
                ' only if the history grid already has rows.
                lst偏差数据 = CType(dgv大底走势导入.Rows(0).Tag, List(Of String))
            Catch ex As Exception
                If dgv大底走势.RowCount > 0 Then MsgBox("排序时发生错误")
                Exit Sub
            End Try
            For i As Integer = 0 To lst偏差数据.Count - 1 '添加一行
                ' One row per period; column 1 gets row 0's marker now, and the loop below
                ' overwrites it like the other columns.
                .Rows.Add(lst大底统计期号(i), lst偏差数据(i))
            Next
            ' After the period rows come the "大底" and "近四期" marker rows and then six statistic
            ' rows, eight in all, which is why the mouse handlers use RowCount - 8 and RowCount -
            ' 7.
            .Rows.Add("大底")
            For i As Integer = 0 To dgv大底走势导入.RowCount - 1
                For j As Integer = 1 To .ColumnCount - 1
                    .Rows(.RowCount - 1).Cells(i + 1).Value = "*"
                Next
            Next
            .Rows.Add("近四期")
            For i As Integer = 0 To dgv大底走势导入.RowCount - 1
                For j As Integer = 1 To .ColumnCount - 1
                    .Rows(.RowCount - 1).Cells(i + 1).Value = "&"
                Next
            Next
            .Rows.Add("单元格遗漏")
            .Rows.Add("单元格联中次数")
            .Rows.Add("单元格联不中次数")
            .Rows.Add("单元格当前连不中次数")
            .Rows.Add("单元格中奖率")
            .Rows.Add("单元格近期趋势")
            For i As Integer = 0 To dgv大底走势导入.RowCount - 1
                lst偏差数据 = CType(dgv大底走势导入.Rows(i).Tag, List(Of String))
                偏差 = 0
                For j As Integer = 0 To lst偏差数据.Count - 1
                    ' A hit shows "*" and resets the count; each miss shows the misses since the
                    ' last hit on red, e.g. markers *, "", "", * display as *, 1, 2, *.
                    If lst偏差数据(j) = "*" Then
                        偏差 = 0
                        .Rows(j).Cells(i + 1).Value = lst偏差数据(j)
                    Else
                        偏差 += 1
                        .Rows(j).Cells(i + 1).Value = 偏差
                        .Rows(j).Cells(i + 1).Style.BackColor = Color.Red
                    End If
                Next
                偏差 = lst偏差数据.Count + 2
                .Rows(偏差).Cells(i + 1).Value = dgv大底走势导入.Rows(i).Cells("单元格遗漏").Value
                偏差 += 1
                .Rows(偏差).Cells(i + 1).Value = dgv大底走势导入.Rows(i).Cells("单元格联中次数").Value
                偏差 += 1
                .Rows(偏差).Cells(i + 1).Value = dgv大底走势导入.Rows(i).Cells("单元格联不中次数").Value
                偏差 += 1
                .Rows(偏差).Cells(i + 1).Value = dgv大底走势导入.Rows(i).Cells("单元格当前连不中次数").Value
                偏差 += 1
                .Rows(偏差).Cells(i + 1).Value = dgv大底走势导入.Rows(i).Cells("单元格中奖率").Value
                偏差 += 1
                .Rows(偏差).Cells(i + 1).Value = dgv大底走势导入.Rows(i).Cells("单元格近期趋势").Value
                偏差 += 1
            Next
            Try
                ' Scrolls to the statistics at the bottom; a failed scroll is ignored.
                .FirstDisplayedScrollingRowIndex = .RowCount - 1
            Catch ex As Exception

            End Try
        End With
    End Sub
    Private Sub Button582_Click(sender As Object, e As EventArgs) Handles Button582.Click
        统计大底走势()
    End Sub
    Private Sub OpenFileDialog4_FileOk(sender As Object, e As CancelEventArgs) Handles OpenFileDialog4.FileOk
        With dgv大底走势导入
            For i As Integer = 0 To OpenFileDialog4.FileNames.Length - 1
                Dim strs() As String
                ' Each file is read with the system default encoding and becomes one row named
                ' after the file.
                Dim tmp = My.Computer.FileSystem.ReadAllText(OpenFileDialog4.FileNames(i), System.Text.Encoding.Default)
                strs = 返回数字数组(True, tmp, False)
                ' The limit is checked before each file, so files taken before reaching 5 rows
                ' stay in the grid.
                If 免费版 Then
                    If .RowCount >= 5 Then
                        MsgBox("免费版提示", , ) '免费版
                        Exit Sub
                    End If
                End If
                .Rows.Add(.RowCount + 1, My.Computer.FileSystem.GetName(OpenFileDialog4.FileNames(i)), Join(strs, ","), strs.Length)
            Next
        End With
    End Sub
    Private Sub dgv大底走势导入_Sorted(sender As Object, e As EventArgs) Handles dgv大底走势导入.Sorted
        ' 启动标识 stops sorts made before startup finishes from building the history grid.
        If Not 启动标识 Then Exit Sub '预防程序刚运行时，排序
        ' Column 0 sorts are the preparatory ones done before statistics or a re-sort, so they
        ' skip the redraw.
        If dgv大底走势导入.SortedColumn.Index = 0 Then Exit Sub
        Try
            显示大底走势历史详情() '显示历史详情
        Catch ex As Exception
            MsgBox("排序时发生错误")
        End Try
    End Sub
    Private Sub dgv大底走势_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgv大底走势.CellMouseDown
        If e.ColumnIndex <= 0 Then Exit Sub
        ' 列索引大于0才处理
        If e.RowIndex = dgv大底走势.RowCount - 8 Then '选择
            With dgv大底走势.Rows(e.RowIndex).Cells(e.ColumnIndex)
                If .Style.BackColor = Color.LightBlue Then
                    .Style.BackColor = Color.Empty
                Else
                    .Style.BackColor = Color.LightBlue
                End If
            End With
        ElseIf e.RowIndex = dgv大底走势.RowCount - 7 Then '复制
            Try
1:
                Dim tet As New TextBox
                tet.Text = dgv大底走势.Columns(e.ColumnIndex).Tag.ToString
                tet.SelectAll()
                tet.Copy()
                With dgv大底走势.Rows(e.RowIndex).Cells(e.ColumnIndex)
                    If .Style.BackColor <> Color.LightBlue Then
                        .Style.BackColor = Color.LightBlue
                    End If
                End With
            Catch ex As Exception

            End Try
        End If
    End Sub
    Private Sub dgv大底走势_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgv大底走势.CellMouseEnter
        ' The hand cursor shows only over data cells of the two clickable marker rows.
        If (e.RowIndex = dgv大底走势.RowCount - 7 OrElse e.RowIndex = dgv大底走势.RowCount - 8) AndAlso e.ColumnIndex > 0 Then
            Me.Cursor = Cursors.Hand
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub
    Private Sub ComboBox103_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox103.SelectedIndexChanged
        ' Resetting to column 0 first makes the sort below raise Sorted again, so the history grid
        ' is rebuilt for the new order; ComboBox103.Text must match a column name in the grid.
        dgv大底走势导入.Sort(dgv大底走势导入.Columns(0), ListSortDirection.Ascending)
        If RadioButton171.Checked Then
            dgv大底走势导入.Sort(dgv大底走势导入.Columns(ComboBox103.Text), ListSortDirection.Ascending) '排序
        Else
            dgv大底走势导入.Sort(dgv大底走势导入.Columns(ComboBox103.Text), ListSortDirection.Descending) '排序
        End If
    End Sub
    Private Sub RadioButton171_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton171.CheckedChanged, RadioButton172.CheckedChanged
        Dim rdo As RadioButton = CType(sender, RadioButton)
        If Not 启动标识 Then Exit Sub '预防程序刚运行时，排序
        ' Both radios share this handler and both fire on a switch; only the newly checked one
        ' goes on, so the grid is re-sorted once.
        If Not rdo.Checked Then Exit Sub
        dgv大底走势导入.Sort(dgv大底走势导入.Columns(0), ListSortDirection.Ascending)
        If RadioButton171.Checked Then
            dgv大底走势导入.Sort(dgv大底走势导入.Columns(ComboBox103.Text), ListSortDirection.Ascending) '排序
        Else
            dgv大底走势导入.Sort(dgv大底走势导入.Columns(ComboBox103.Text), ListSortDirection.Descending) '排序
        End If
    End Sub
#End Region
End Class
