''' <summary>
''' Builds per-option statistics tabs from the draw rows of Form1.dgv交集工具 and copies their results
''' to the clipboard. Button1 takes every checked, visible checkbox in GroupBox1 as an option and
''' rebuilds TabControl1 with one three-column grid per option. Each grid gets one row per draw,
''' then a final "出现次数" row that tallies how often each item fell inside the chosen position range.
''' Each option takes one of three paths: 类型 uses string items from Module1.排序大底, four options go
''' through a reflected Module1 calculation plus 排序定位单码带次数, and the rest use digit characters from
''' 排序大底. The copy buttons rely on this layout: the grid is each tab's first control and the summary
''' row is its last row.
''' </summary>
Public Class 大底参数统计

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The free-version check comes before any tab is touched, so the tabs from the previous
        ' run stay as they were.
        If Form1.免费版 Then
            MsgBox("抱歉，此功能只限VIP用户使用。如需试用，请与作者联系！")
            Return
        End If
        Dim lists As New List(Of String), lists的一行号码 As New List(Of String), lists标记大底 As New List(Of String)
        Dim 多行的号码 As New List(Of String()), dgv开奖号码 As DataGridView
        Dim 新表列 As New DataGridViewTextBoxColumn
        Dim 多行的范围 As New List(Of String())
        Dim 多行的数组() As Char = Nothing, mChar As Char, mlists As New List(Of Char())
        Dim 多行的数组2() As Integer = Nothing, mlists2 As New List(Of Integer())
        Dim 多行的数组3()() As Integer = Nothing, mlists3 As New List(Of Integer()())
        Dim mStr As String = Nothing, 新大底() As Object = Nothing
        Dim sb As New Text.StringBuilder
        Dim 降序排列 As Boolean = CheckBox31.Checked, 加入权值 As Boolean = CheckBox25.Checked
        Dim 是否为每行的公式 As Boolean = True

        ' Only checkboxes that are both checked and visible become options, and their Text is used
        ' three ways: as the tab title, as the branch selector, and as part of the reflected
        ' method name.
        Dim cks() As Control = Module1.找控件组(GroupBox1, "CheckBox"), ck As CheckBox
        ' The NumericUpDown values are 1-based positions, so 1 is subtracted to get 0-based
        ' Skip/Take offsets. They are reset for every tab because the digit branches clamp them to
        ' 9, which would otherwise carry into the next option.
        Dim 起始位 As Integer = CInt(NumericUpDown1.Value) - 1, 截止位 As Integer = CInt(NumericUpDown2.Value) - 1
        '标记所有勾上的控件
        For Each ck In cks
            If ck.Checked AndAlso ck.Visible Then
                lists标记大底.Add(ck.Text)
            End If
        Next
        ' Pages are disposed from the last index down, so the index stays valid even if disposing
        ' a page removes it from the collection; Clear then empties whatever is left.
        For p = TabControl1.TabPages.Count - 1 To 0 Step -1
            TabControl1.TabPages(p).Dispose()
        Next
        TabControl1.TabPages.Clear()
        Dim st As Integer, dgv As DataGridView, Adding字符() As String
        For j = 0 To lists标记大底.Count - 1
            TabControl1.TabPages.Add(lists标记大底(j))
            dgv = New DataGridView
            dgv.Dock = DockStyle.Fill
            dgv.AllowUserToAddRows = False
            dgv.AllowUserToResizeRows = False
            dgv.RowHeadersVisible = False
            dgv.SelectionMode = DataGridViewSelectionMode.CellSelect
            dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            dgv.BackgroundColor = Color.White
            Adding字符 = {"类型", "结果", "范围"}
            For i = 0 To Adding字符.Length - 1
                ' One column template is reused, and a clone is added for each header. The 类型
                ' column sizes to its content, while 结果 and 范围 share the remaining width.
                With 新表列
                    .HeaderCell = New DataGridViewColumnHeaderCell   ' Mono's Clone shares the header cell
                    .HeaderText = Adding字符(i)
                    If .HeaderText = "类型" Then .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells Else .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    .Name = .HeaderText
                    dgv.Columns.Add(.Clone)
                End With
            Next
            ' The grid is the only control on its page, which Button2, Button3 and Button4 rely on
            ' when they read Controls(0).
            TabControl1.TabPages(TabControl1.TabPages.Count - 1).Controls.Add(dgv)
            '每次添加一个TABPAGE，就添加一个DATAGRIDVIEW
            Dim 方式 As String = lists标记大底(j)
            起始位 = CInt(NumericUpDown1.Value) - 1 : 截止位 = CInt(NumericUpDown2.Value) - 1
            多行的范围.Clear() : mlists.Clear() : mlists2.Clear() : mlists3.Clear()
            ' Only rows whose first cell is "开奖号码" count as draws. Cell 3 becomes column 0 of a
            ' new row, and cell 4 is split on "-" into that draw's numbers, so grid row i and
            ' 多行的号码(i) always describe the same draw.
            dgv开奖号码 = Form1.dgv交集工具
            多行的号码.Clear()
            For h = 0 To dgv开奖号码.RowCount - 1
                If CStr(dgv开奖号码.Rows(h).Cells(0).Value) = "开奖号码" Then
                    dgv.Rows.Add(dgv开奖号码.Rows(h).Cells(3).Value)
                    多行的号码.Add(dgv开奖号码.Rows(h).Cells(4).Value.ToString.Split({"-"}, StringSplitOptions.RemoveEmptyEntries))
                End If
            Next
            ' The calculation method is looked up by name after removing "(" and "能排" from the
            ' option text, so "合数" resolves to "计算合数". It is invoked only in the 重复号码/合数/组选/跨度
            ' branch.
            Module1.rl = GetType(Module1.条件计算).GetMethod("计算" & Replace(Replace(方式, "(", ""), "能排", ""))
            '生成公式
            If 方式 = "类型" Then
                '类型
                For i = 0 To 多行的号码.Count - 1
                    新大底 = Module1.排序大底(Join(多行的号码(i), "-"), True, 方式, 降序排列)
                    ' For 类型, 排序大底 returns a pair: the sorted item strings and a parallel array of
                    ' their numbers.
                    Adding字符 = DirectCast(新大底(0), String())
                    多行的数组2 = DirectCast(新大底(1), Integer())
                    If 加入权值 Then
                        sb.Clear()
                        For j2 = 0 To 多行的数组2.Length - 1
                            sb.Append(Adding字符(j2)) : sb.Append("(") : sb.Append(多行的数组2(j2)) : sb.Append(")")
                        Next
                        ' In weighted mode each item is followed by its number in parentheses,
                        ' with no separator between items.
                        dgv.Item(1, i).Value = sb.ToString
                    Else
                        dgv.Item(1, i).Value = Join(Adding字符, "-")
                    End If
                    ' Example of the range slice: with items a-b-c-d-e, 起始位=1 and 截止位=3,
                    ' Skip(1).Take(3) gives "b-c-d". If 截止位 is less than 起始位, Take receives zero
                    ' or a negative count and the range is empty.
                    dgv.Item(2, i).Value = Join(Adding字符.Skip(起始位).Take(截止位 - 起始位 + 1).ToArray, "-")
                    多行的范围.Add(Adding字符.Skip(起始位).Take(截止位 - 起始位 + 1).ToArray)
                Next
                ' Every item in every range must appear in 返回所有两码(). Otherwise Array.IndexOf
                ' returns -1 and the increment on the next lines fails.
                Adding字符 = Module1.返回所有两码()
                ReDim 多行的数组2(Adding字符.Length - 1)
                '这里比较麻烦
                '1.获取【类型】统计的上的号码,例如:一小双......存入多行的范围的每一个数组中
                '2.用【Array.IndexOf】去对应的位置添加一个次数
                '3.按从大到小的顺序排列
                For i = 0 To 多行的范围.Count - 1
                    For j2 = 0 To 多行的范围(i).Count - 1
                        多行的数组2(Array.IndexOf(Adding字符, 多行的范围(i)(j2))) += 1
                    Next
                Next
                '4.统计完成
                '冒泡法排序:
                For i = 0 To Adding字符.Length - 2
                    ' Bubble sort on the counts in descending order, with ties placed in ascending
                    ' order of item text. The count and item arrays are swapped together so they
                    ' stay parallel. For example, a:2, b:5 becomes b, a.
                    For j2 = 0 To Adding字符.Length - 2 - i
                        If 多行的数组2(j2) < 多行的数组2(j2 + 1) OrElse (多行的数组2(j2) = 多行的数组2(j2 + 1) AndAlso Adding字符(j2) > Adding字符(j2 + 1)) Then
                            st = 多行的数组2(j2)
                            多行的数组2(j2) = 多行的数组2(j2 + 1)
                            多行的数组2(j2 + 1) = st
                            mStr = Adding字符(j2)
                            Adding字符(j2) = Adding字符(j2 + 1)
                            Adding字符(j2 + 1) = mStr
                        End If
                    Next
                Next
                '到此为止计算完成,添加
                If 加入权值 Then
                    sb.Clear()
                    For j2 = 0 To 多行的数组2.Length - 1
                        sb.Append(Adding字符(j2)) : sb.Append("(") : sb.Append(多行的数组2(j2)) : sb.Append(")")
                    Next
                    ' The summary row shows every item by overall frequency, and its range column
                    ' slices that sorted list with the same 起始位/截止位.
                    dgv.Rows.Add("出现次数", sb.ToString, Join(Adding字符.Skip(起始位).Take(截止位 - 起始位 + 1).ToArray, "-"))
                Else
                    dgv.Rows.Add("出现次数", Join(Adding字符, "-"), Join(Adding字符.Skip(起始位).Take(截止位 - 起始位 + 1).ToArray, "-"))
                End If
            Else
                起始位 = Math.Min(起始位, 9)
                截止位 = Math.Min(截止位, 9)
                ' In the digit branches the range is clamped to index 9, so it stays within the
                ' ten digits 0–9.
                If 方式 = "重复号码" OrElse 方式 = "合数" OrElse 方式 = "组选" OrElse 方式 = "跨度" Then
                    For i = 0 To 多行的号码.Count - 1
                        Adding字符 = 多行的号码(i)
                        lists的一行号码.Clear()
                        For j2 = 0 To Adding字符.Length - 1
                            mStr = Adding字符(j2)
                            '调用条件计算
                            mStr = Module1.rl.Invoke(Module1.dd, New Object() {mStr}).ToString
                            lists的一行号码.Add(mStr)
                        Next
                        lists = New List(Of String)(lists的一行号码)
                        新大底 = Module1.排序定位单码带次数(lists.ToArray, 是否为每行的公式)
                        Adding字符 = CStr(新大底(0)).Split("-"c)
                        多行的数组3 = DirectCast(新大底(1), Integer()())
                        lists.Clear()
                        For j2 = 0 To Adding字符.Length - 1
                            多行的数组 = Adding字符(j2).ToCharArray()
                            ' The range is applied to the characters inside each position's
                            ' segment, not to the list of segments.
                            lists.Add(New String(多行的数组.Skip(起始位).Take(截止位 - 起始位 + 1).ToArray))
                        Next
                        dgv.Item(2, i).Value = Join(lists.ToArray, "-")
                        多行的范围.Add(lists.ToArray)
                        If 加入权值 Then
                            lists.Clear()
                            For j2 = 0 To 多行的数组3.Length - 1
                                sb.Clear()
                                For k = 0 To 多行的数组3(j2).Length - 1
                                    ' Character k of segment j2 is paired with 多行的数组3(j2)(k), so
                                    ' both structures must have matching shapes.
                                    sb.Append(Adding字符(j2)(k)) : sb.Append("(") : sb.Append(多行的数组3(j2)(k)) : sb.Append(")")
                                Next
                                lists.Add(sb.ToString)
                            Next
                            dgv.Item(1, i).Value = Join(lists.ToArray, "-")
                        Else
                            dgv.Item(1, i).Value = Join(Adding字符, "-")
                        End If
                    Next
                    ' One set of ten digit counters for each position up to Module1.星数. j2 below
                    ' indexes the position, so a draw with more segments than 星数 would overflow
                    ' this array.
                    ReDim 多行的数组3(Module1.星数 - 1)
                    For i = 0 To 多行的数组3.Length - 1
                        多行的数组3(i) = New Integer(9) {}
                    Next
                    For i = 0 To 多行的范围.Count - 1
                        For j2 = 0 To 多行的范围(i).Count - 1
                            For k = 0 To 多行的范围(i)(j2).Length - 1
                                多行的数组3(j2)(Val(多行的范围(i)(j2)(k))) += 1
                            Next
                        Next
                    Next
                    If 加入权值 Then
                        lists.Clear()
                        lists的一行号码.Clear()
                        For i = 0 To Module1.星数 - 1
                            多行的数组 = "0123456789".ToCharArray
                            ' The digit string is rebuilt for every position because the bubble
                            ' sort reorders it in place together with that position's counters.
                            ' Order is by count descending, then by digit ascending.
                            For j2 = 0 To 多行的数组.Length - 2
                                For k = 0 To 多行的数组.Length - 2 - j2
                                    If 多行的数组3(i)(k) < 多行的数组3(i)(k + 1) OrElse (多行的数组3(i)(k) = 多行的数组3(i)(k + 1) AndAlso 多行的数组(k) > 多行的数组(k + 1)) Then
                                        st = 多行的数组3(i)(k)
                                        多行的数组3(i)(k) = 多行的数组3(i)(k + 1)
                                        多行的数组3(i)(k + 1) = st
                                        mChar = 多行的数组(k)
                                        多行的数组(k) = 多行的数组(k + 1)
                                        多行的数组(k + 1) = mChar
                                    End If
                                Next
                            Next
                            sb.Clear()
                            For k = 0 To 多行的数组3(i).Length - 1
                                ' Weighted mode writes all ten digits of a position, each followed
                                ' by its count in parentheses.
                                sb.Append(多行的数组(k)) : sb.Append("(") : sb.Append(多行的数组3(i)(k)) : sb.Append(")")
                            Next
                            lists.Add(sb.ToString)
                            ' The range column takes the same slice of the sorted digits; for
                            ' example, with 起始位=0 and 截止位=2 it keeps the three most frequent
                            ' digits.
                            lists的一行号码.Add(New String(多行的数组.Skip(起始位).Take(截止位 - 起始位 + 1).ToArray))
                        Next
                        dgv.Rows.Add("出现次数", Join(lists.ToArray, "-"), Join(lists的一行号码.ToArray, "-"))
                    Else
                        lists.Clear()
                        lists的一行号码.Clear()
                        For i = 0 To Module1.星数 - 1
                            多行的数组 = "0123456789".ToCharArray
                            For j2 = 0 To 多行的数组.Length - 2
                                For k = 0 To 多行的数组.Length - 2 - j2
                                    If 多行的数组3(i)(k) < 多行的数组3(i)(k + 1) OrElse (多行的数组3(i)(k) = 多行的数组3(i)(k + 1) AndAlso 多行的数组(k) > 多行的数组(k + 1)) Then
                                        st = 多行的数组3(i)(k)
                                        多行的数组3(i)(k) = 多行的数组3(i)(k + 1)
                                        多行的数组3(i)(k + 1) = st
                                        mChar = 多行的数组(k)
                                        多行的数组(k) = 多行的数组(k + 1)
                                        多行的数组(k + 1) = mChar
                                    End If
                                Next
                            Next
                            sb.Clear()
                            For k = 0 To 多行的数组3(i).Length - 1
                                ' Without weights, only the sorted digits are written, so each
                                ' position yields a ten-character string.
                                sb.Append(多行的数组(k))
                            Next
                            lists.Add(sb.ToString)
                            lists的一行号码.Add(New String(多行的数组.Skip(起始位).Take(截止位 - 起始位 + 1).ToArray))
                        Next
                        dgv.Rows.Add("出现次数", Join(lists.ToArray, "-"), Join(lists的一行号码.ToArray, "-"))
                    End If
                Else
                    ' In this branch 排序大底 returns a character array instead of strings, so the
                    ' range slices and tallies are kept as Char() in mlists.
                    For i = 0 To 多行的号码.Count - 1
                        新大底 = Module1.排序大底(Join(多行的号码(i), "-"), True, 方式, 降序排列)
                        多行的数组 = CType(新大底(0), Char())
                        多行的数组2 = DirectCast(新大底(1), Integer())
                        If 加入权值 Then
                            sb.Clear()
                            For k = 0 To 多行的数组2.Length - 1
                                sb.Append(多行的数组(k)) : sb.Append("(") : sb.Append(多行的数组2(k)) : sb.Append(")")
                            Next
                            dgv.Item(1, i).Value = sb.ToString
                        Else
                            dgv.Item(1, i).Value = New String(多行的数组)
                        End If
                        dgv.Item(2, i).Value = New String(多行的数组.Skip(起始位).Take(截止位 - 起始位 + 1).ToArray)
                        mlists.Add(多行的数组.Skip(起始位).Take(截止位 - 起始位 + 1).ToArray)
                    Next
                    多行的数组 = "0123456789".ToCharArray
                    ReDim 多行的数组2(多行的数组.Length - 1)
                    '前面的步骤一样，这里简单多了
                    '1.将每行的号码添加到数值中
                    '2.用【Array.IndexOf】去【0-9】对应的位置添加一个次数
                    '3.按从大到小的顺序排列
                    For i = 0 To mlists.Count - 1
                        ' Each sliced digit is looked up in "0123456789" to find its counter. The
                        ' counts cover all draws together, not each position.
                        For j2 = 0 To mlists(i).Count - 1
                            多行的数组2(Array.IndexOf(多行的数组, mlists(i)(j2))) += 1
                        Next
                    Next
                    For i = 0 To 多行的数组.Length - 2
                        For j2 = 0 To 多行的数组.Length - 2 - i
                            ' The same descending-count, ascending-digit bubble sort as the other
                            ' branches, with counts and digits swapped in parallel.
                            If 多行的数组2(j2) < 多行的数组2(j2 + 1) OrElse (多行的数组2(j2) = 多行的数组2(j2 + 1) AndAlso 多行的数组(j2) > 多行的数组(j2 + 1)) Then
                                st = 多行的数组2(j2)
                                多行的数组2(j2) = 多行的数组2(j2 + 1)
                                多行的数组2(j2 + 1) = st
                                mChar = 多行的数组(j2)
                                多行的数组(j2) = 多行的数组(j2 + 1)
                                多行的数组(j2 + 1) = mChar
                            End If
                        Next
                    Next
                    '到此为止计算完成,添加
                    If 加入权值 Then
                        sb.Clear()
                        For j2 = 0 To 多行的数组2.Length - 1
                            sb.Append(多行的数组(j2)) : sb.Append("(") : sb.Append(多行的数组2(j2)) : sb.Append(")")
                        Next
                        dgv.Rows.Add("出现次数", sb.ToString, New String(多行的数组.Skip(起始位).Take(截止位 - 起始位 + 1).ToArray))
                    Else
                        dgv.Rows.Add("出现次数", New String(多行的数组), New String(多行的数组.Skip(起始位).Take(截止位 - 起始位 + 1).ToArray))
                    End If
                End If
            End If
            ' Only the local reference is cleared; Form1's grid is read again for the next option.
            dgv开奖号码 = Nothing
        Next
    End Sub

    Private Sub CheckBox25_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox25.CheckedChanged
        ' Toggling weights re-runs the whole calculation rather than reformatting the existing
        ' cells, so the free-version check and message also appear here.
        Button1.PerformClick()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Each grid row becomes one line of its selected cells joined by tabs. Rows with no
        ' selection still add an empty line.
        Dim dgv As New DataGridView, i As Integer, j As Integer, lists As New List(Of String), lists行 As New List(Of String)
        If TabControl1.SelectedTab Is Nothing Then Return
        dgv = DirectCast(TabControl1.SelectedTab.Controls(0), DataGridView)
        With dgv
            For i = 0 To .RowCount - 1
                lists行.Clear()
                For j = 0 To .ColumnCount - 1
                    If .Rows(i).Cells(j).Selected Then
                        lists行.Add(.Rows(i).Cells(j).Value.ToString)
                    End If
                Next
                lists.Add(Join(lists行.ToArray, vbTab))
            Next
            ' Example: selecting 结果 and 范围 in two rows gives two lines, each holding the two
            ' values separated by a tab.
            If lists.Count > 0 Then My.Computer.Clipboard.SetText(Join(lists.ToArray, vbCrLf))
        End With
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim dgv As New DataGridView, i As Integer
        Dim lists As New List(Of String)
        If TabControl1.SelectedTab Is Nothing Then Return
        dgv = DirectCast(TabControl1.SelectedTab.Controls(0), DataGridView)
        ' The loop stops one row early, so the "出现次数" summary row is left out and only each draw's
        ' range column is copied.
        For i = 0 To dgv.Rows.Count - 2
            lists.Add(dgv.Rows(i).Cells(2).Value.ToString)
        Next
        If lists.Count > 0 Then My.Computer.Clipboard.SetText(Join(lists.ToArray, vbCrLf))
    End Sub

    Private Sub 大底参数统计_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = Form1.Icon
        ' Settings for this form are read from 条件\config.ini under the startup folder and saved
        ' back to the same file when the form closes.
        Module1.导入条件(Me, Application.StartupPath & "\条件\config.ini", False)
    End Sub

    Private Sub 大底参数统计_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Module1.保存条件(Me, Application.StartupPath & "\条件\config.ini", False)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim dgv As New DataGridView, i As Integer
        Dim lists As New List(Of String)
        If TabControl1.SelectedTab Is Nothing Then Return
        dgv = DirectCast(TabControl1.SelectedTab.Controls(0), DataGridView)
        ' This loop runs only once, for the last row, so it copies just the summary row's range
        ' column.
        For i = dgv.Rows.Count - 1 To dgv.Rows.Count - 1
            lists.Add(dgv.Rows(i).Cells(2).Value.ToString)
        Next
        If lists.Count > 0 Then My.Computer.Clipboard.SetText(Join(lists.ToArray, vbCrLf))
    End Sub
End Class
