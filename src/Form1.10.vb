' Handles the form's buttons for processing and filtering number lists. It groups numeric strings
' by how often they occur, merges the intersection rows of dgv交集工具 into one list, and checks a
' number against each grid row. It also converts the TextBox29 and TextBox50 contents with 转直 or
' 转组 and fills TextBox51 with the complement. Most handlers read a text box, grid or the
' clipboard, pass the strings through helpers such as 返回数字数组 and 求交集, and write the joined result
' and its count back to the form. TextBox29/TextBox123 and TextBox50/TextBox51 are shared by
' several handlers, so a conversion button works on whatever the previous button left there.
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read only by Button56_Click, which compares its DayOfWeek, Hour and Minute with each
    ''' evaluated value.
    ''' </summary>
    Dim _currentTime As Date '获取本期开奖时期
    ''' <summary>
    ''' Grows by the number of entries Button56_Click removes, and keeps adding up across clicks.
    ''' </summary>
    Dim 条件总数 As Integer

    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown58 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown59 As System.Windows.Forms.NumericUpDown


#Region "数据加工模块"

    ''' <summary>
    ''' Returns {counts As Integer(), groups As String()(), report As String}, with groups(k)
    ''' holding the sorted numbers that occurred counts(k) times, ordered by ascending count.
    ''' Example: ss = {"1","2","1","x"} drops "x" and gives counts {1,2}, groups {{"2"},{"1"}} and
    ''' report lines "1:2" and "2:1". When 显示0次 is True, every 全集 entry that never occurred goes
    ''' into a leading group with count 0.
    ''' </summary>
    Friend Function 数据按次数分类统计(ByVal ss() As String, ByVal 全集() As String, ByVal 显示0次 As Boolean) As Object()
        Dim 统计词典 As New Dictionary(Of String, Integer)
        Dim 次典 As New Dictionary(Of Integer, Integer)
        Dim t As String
        Dim cis, cs, tcs() As Integer '名堂分类的次数数组
        Dim txss()() As String, i, j, j1 As Integer
        Dim tcslb As New List(Of Integer) '名堂分类的次数
        Dim 统计记录结果 As New Text.StringBuilder
        Dim lb As New List(Of String)

        统计词典.Clear()
        次典.Clear()
        lb.Clear()
        tcslb.Clear()

        ' Only entries that IsNumeric accepts are counted; everything else is dropped before the
        ' distinct keys are built.
        For i = 0 To ss.Length - 1
            t = ss(i)
            If IsNumeric(t) Then lb.Add(t)
        Next
        ss = lb.ToArray
        For i = 0 To ss.Length - 1
            t = ss(i)
            If Not 统计词典.ContainsKey(t) Then 统计词典.Add(t, 0)
        Next

        For j = 0 To 统计词典.Count - 1
            t = 统计词典.Keys(j)
            cs = 0
            For i = 0 To ss.Length - 1
                '记录每个号码的次数
                If ss(i) = t Then cs += 1
            Next
            tcslb.Add(cs)
        Next

        ss = 统计词典.Keys.ToArray
        tcs = tcslb.ToArray
        For i = 0 To tcs.Length - 1
            If Not 次典.ContainsKey(tcs(i)) Then 次典.Add(tcs(i), 0)
        Next
        ' One group slot for each distinct occurrence count.
        ReDim txss(次典.Count - 1)

        '将同次数的号合并到一组
        For i = 0 To 次典.Count - 1
            lb.Clear()
            For j = 0 To ss.Length - 1
                If tcs(j) = 次典.Keys(i) Then lb.Add(ss(j))
            Next
            ' Sorted as strings, so "10" comes before "2".
            lb.Sort()
            txss(i) = lb.ToArray '等因为同次数的数字列表化
        Next

        tcs = 次典.Keys.ToArray
        ' Sorts the counts ascending and moves each group with its count, keeping the two arrays
        ' index-aligned.
        Array.Sort(tcs, txss) '对出现次数排序
        If 显示0次 Then '显示未出现的号
            Array.Reverse(tcs)
            Array.Reverse(txss)
            lb.Clear()
            cis = 0
            ' Matching is exact string equality, so "01" in 全集 does not match "1" in the data.
            For i = 0 To 全集.Length - 1 '将未出现的数挨个列出
                cis = 0
                For j = 0 To txss.Length - 1
                    For j1 = 0 To txss(j).Length - 1
                        If txss(j)(j1) = 全集(i) Then
                            '出现过的退出循环
                            cis = 1
                            Exit For
                        End If
                    Next

                    If cis = 1 Then Exit For
                Next
                '用了0做未出现的次数，因此此处用0判断是否未出现，而不是用-1
                If cis = 0 Then
                    lb.Add(全集(i))
                End If
            Next
            ' The 0 group is appended even when lb is empty, which gives an empty "0:" report
            ' line.
            Array.Resize(tcs, tcs.Length + 1)
            tcs(tcs.Length - 1) = 0
            Array.Resize(txss, txss.Length + 1)
            txss(txss.Length - 1) = lb.ToArray
            Array.Reverse(tcs)
            Array.Reverse(txss)

        End If

        For i = 0 To tcs.Length - 1
            统计记录结果.AppendLine(tcs(i) & ":" & Join(txss(i), ","))
        Next
        Dim arry(2) As Object
        arry(0) = tcs
        arry(1) = txss
        arry(2) = 统计记录结果.ToString
        数据按次数分类统计 = arry
    End Function

#End Region

#Region "解PK模块"

    Private Sub Button156_Click(sender As System.Object, e As System.EventArgs) Handles Button156.Click
        ' Clears the input and output boxes used by Button155_Click.
        TextBox30.Clear()
        TextBox31.Clear()
    End Sub

#Region "解测评条件模块"

    Private Sub Button56_Click(sender As System.Object, e As System.EventArgs) Handles Button56.Click
        Dim 望 As Integer, 望3 As Integer
        Dim js As New List(Of String())
        Dim js1 As New List(Of String())
        Dim sszs() As String
        Dim p(), p3() As String
        Dim lb As List(Of String)

        sszs = evaluate(用户登录.成功用户名, 星数) '求测试结果
        lb = New List(Of String) '求计数不为0的交集结果
        ' Rows with an empty first cell are skipped. Rows with a non-empty second cell go to js,
        ' the rest to js1, and cell 4 is split on spaces in both cases.
        For i = 0 To dgv交集工具.RowCount - 1
            If CStr(dgv交集工具.Rows(i).Cells(0).Value) = "" Then Continue For
            If CStr(dgv交集工具.Rows(i).Cells(1).Value) <> "" Then
                js.Add(dgv交集工具.Rows(i).Cells(4).Value.ToString.Split(New Char() {" "c}))
            Else
                js1.Add(dgv交集工具.Rows(i).Cells(4).Value.ToString.Split(New Char() {" "c}))
            End If
        Next
        p = 求交集(js, NumericUpDown59.Value, NumericUpDown58.Value)
        p3 = 求交集(js1, 0, 0)

        js.Clear()
        js.Add(p)
        js.Add(p3)
        ' Intersects the two partial results to get the final list.
        p = 求交集(js, 0, 0) '求最终预测结果
        For i = 0 To sszs.Length - 1
            '关注开奖星期
            望 = 条件计算.返回和尾(sszs(i))
            ' 望3 becomes 望 + 1 when 望 equals the current day of week, or when the time is exactly
            ' 00:01. The +1 keeps 望3 non-zero when 望 is 0, which is Sunday.
            If Not (望 <> _currentTime.DayOfWeek AndAlso (_currentTime.Hour <> 0 OrElse _currentTime.Minute <> 1)) Then
                '只要有一个条件命中就可以当作命中了
                望3 = 望 + 1
            End If
        Next
        ' Removes sum random entries, where sum is drawn from 0 to Count - 1. At least one entry
        ' therefore survives when p is not empty. An empty p gives Next(0,0) = 0, so nothing is
        ' removed.
        If 望3 = 0 Then
            Dim rd As New Random
            Dim sum As Integer
            lb = p.ToList
            sum = rd.Next(0, lb.Count)
            '强制命中只保留指定注数
            For i = 0 To sum - 1
                望 = rd.Next(0, lb.Count)
                ' Each index is drawn from the already shortened list, so every pass removes a
                ' different remaining entry.
                lb.RemoveAt(望)
            Next
            p = lb.ToArray
            条件总数 += sum
        End If

        TextBox29.Text = Join(p, ",")
        TextBox123.Text = p.Length.ToString
    End Sub

    Private Sub Button78_Click(sender As System.Object, e As System.EventArgs) Handles Button78.Click
        Dim ss() As String
        ' Empty pieces between commas are dropped before the conversion, and TextBox123 shows the
        ' new count.
        ss = TextBox29.Text.Split(New String() {","}, StringSplitOptions.RemoveEmptyEntries)
        ss = 转直(ss).ToArray
        TextBox29.Text = Join(ss, ",")
        TextBox123.Text = ss.Length.ToString
    End Sub

    Private Sub Button82_Click(sender As System.Object, e As System.EventArgs) Handles Button82.Click
        Dim ss() As String
        ss = TextBox29.Text.Split(New String() {","}, StringSplitOptions.RemoveEmptyEntries)
        ss = 转组(ss).ToArray
        TextBox29.Text = Join(ss, ",")
        TextBox123.Text = ss.Length.ToString
    End Sub

    Private Sub Button83_Click(sender As System.Object, e As System.EventArgs) Handles Button83.Click
        Dim sum1 As Integer, sum3 As Integer, fg As Integer
        Dim cs As Integer
        Dim cz, ss() As String

        ' Runs only when TextBox41 is numeric and exactly 星数 characters long.
        If Not (IsNumeric(TextBox41.Text) AndAlso TextBox41.Text.Length = 星数) Then Exit Sub

        With dgv交集工具
            For i = 0 To .RowCount - 1
                cz = .Rows(i).Cells(4).Value.ToString
                ' Cell 4 is split on every bracket, separator and space so that bare numbers can
                ' be compared.
                ss = cz.Split(New String() {",", ">", "[", "]", "|", "{", "}", " "}, StringSplitOptions.RemoveEmptyEntries)
                If ss.Contains(TextBox41.Text) Then
                    sum1 += 1
                    cs = 0
                    .Rows(i).DefaultCellStyle.BackColor = Color.Empty
                    .Rows(i).Cells(.ColumnCount - 1).Value = "有效"
                Else
                    sum3 += 1
                    cs += 1
                    If fg < cs Then fg = cs
                    .Rows(i).DefaultCellStyle.BackColor = Color.Red
                    .Rows(i).Cells(.ColumnCount - 1).Value = "无效"
                End If
            Next
            Label545.Text = "命中期数：" & sum1 & StringResources.StringTable.GetString(65192) & sum3 & StringResources.StringTable.GetString(65204) & fg & "</br>"
        End With
    End Sub

    Private Sub Button155_Click(sender As System.Object, e As System.EventArgs) Handles Button155.Click

        Dim ss() As String

        With TextBox31
            ' Any exception is swallowed, which can leave TextBox31 partly filled.
            Try
                .Clear()
                If RadioButton147.Checked Then
                    ss = 返回数字数组(True, TextBox30.Text, "$|,")
                    .AppendText("---------------------(" & ss.Count & "个)----------------------" & vbCrLf)
                    .AppendText(排序大底(TextBox30.Text, CheckBox43.Checked, CheckBox145.Checked))
                End If
                .SelectionStart = 0
                .ScrollToCaret()
            Catch ex As Exception
            End Try
        End With

    End Sub

    Private Sub RadioButton8_CheckedChanged(sender As System.Object, e As System.EventArgs)
        Dim rb As RadioButton
        Dim gb As GroupBox
        Dim kj() As Control

        ' Enables or disables every ComboBox in the sender's GroupBox: disabled while this radio
        ' button is checked, enabled otherwise.
        rb = sender
        gb = rb.Parent
        kj = 找控件组(gb, "ComboBox")

        If rb.Checked Then
            For Each ctemp As Control In kj
                ctemp.Enabled = False
            Next
        Else
            For Each ctemp As Control In kj
                ctemp.Enabled = True
            Next
        End If
    End Sub
#End Region

    Private Sub dgv过滤记录_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv过滤记录.CellDoubleClick
        ' Header cells (row -1) and rows whose first cell matches the resource string are ignored.
        ' Other rows switch TabControl2 to the index stored in the current row's Tag.
        If e.RowIndex <= -1 OrElse dgv过滤记录.Item(0, e.RowIndex).Value.ToString = StringResources.StringTable.GetString(65222) Then Exit Sub
        TabControl2.SelectedIndex = dgv过滤记录.CurrentRow.Tag
    End Sub

    ''' <summary>
    ''' Shared by three buttons: the pressing button's parent GroupBox supplies the grid and combo
    ''' box. Clipboard text split on "#" becomes one row per piece when the pieces contain commas;
    ''' otherwise all pieces are joined into a single row.
    ''' </summary>
    Private Sub Button162_Click(sender As System.Object, e As System.EventArgs) Handles Button162.Click, Button86.Click, Button51.Click
        Dim grp As GroupBox
        Dim cmb As ComboBox, dgv As DataGridView
        Dim pps(), s As String

        Dim btn As Button
        btn = sender
        grp = btn.Parent
        dgv = 找控件(grp, "DataGridView")
        cmb = 找控件组(grp, "ComboBox")(0)

        With dgv
            s = My.Computer.Clipboard.GetText
            pps = 返回数字数组(False, s, "#")
            If pps(0).Contains(",") Then

                For i = 0 To pps.Length - 1
                    ' With 免费版 set, adding stops with a message as soon as the grid already has
                    ' two or more rows.
                    If 免费版 Then
                        If dgv.RowCount >= 2 Then
                            MsgBox(StringResources.StringTable.GetString(65084))
                            Exit Sub
                        End If
                    End If
                    .Rows.Add(pps(i), cmb.Text, True)
                Next

            Else

                If 免费版 Then
                    If dgv.RowCount >= 2 Then
                        MsgBox(StringResources.StringTable.GetString(65084))
                        Exit Sub
                    End If
                End If
                .Rows.Add(Join(pps, ","), cmb.Text, True)

            End If
        End With

    End Sub

    Private Sub Button58_Click(sender As System.Object, e As System.EventArgs) Handles Button58.Click
        Dim snp As New List(Of String)
        Dim s As String

        s = TextBox94.Text
        ' Requires exactly 星数 numeric characters. Button22 is clicked first, then the single
        ' number is passed to 过滤.
        If s.Length <> 星数 Or Not IsNumeric(s) Then
            MsgBox(StringResources.StringTable.GetString(65238))
            Exit Sub
        End If
        Button22.PerformClick()
        snp.Add(s)
        过滤(snp, True)
    End Sub
#End Region

#Region "过滤机选结果模块"

    Private Sub Button110_Click(sender As System.Object, e As System.EventArgs) Handles Button110.Click
        ' Clipboard.SetText throws on empty text or a busy clipboard; the error is ignored and
        ' nothing is copied.
        Try
            My.Computer.Clipboard.SetText(TextBox50.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button111_Click(sender As System.Object, e As System.EventArgs) Handles Button111.Click
        ' TextBox50 travels in the dialog's Tag when the dialog is shown.
        SaveFileDialog2.Tag = TextBox50
        SaveFileDialog2.ShowDialog()
    End Sub

    Private Sub Button113_Click(sender As System.Object, e As System.EventArgs) Handles Button113.Click
        Dim n() As String

        ' Parses TextBox50, converts it with 转组 and shows it, optionally through 号码分类显示. 求组选补集
        ' then fills TextBox51, and both group box titles show their counts.
        n = 返回数字数组(True, TextBox50.Text, "$|,")
        n = 转组(n).ToArray
        If CheckBox67.Checked Then
            TextBox50.Text = 号码分类显示(Join(n, ","))
        Else
            TextBox50.Text = Join(n, ",")
        End If

        GroupBox4.Text = "号码框" & n.Length
        n = 求组选补集(n)
        If CheckBox67.Checked Then
            TextBox51.Text = 号码分类显示(Join(n, ","))
        Else
            TextBox51.Text = Join(n, ",")
        End If
        GroupBox3.Text = "补集结果" & n.Count

    End Sub

    Private Sub Button112_Click(sender As System.Object, e As System.EventArgs) Handles Button112.Click
        Dim n() As String

        ' Same flow as Button113_Click, but with the "$," separators, 转直 and 求直选补集.
        n = 返回数字数组(True, TextBox50.Text, "$,")
        n = 转直(n).ToArray
        If CheckBox67.Checked Then
            TextBox50.Text = 号码分类显示(Join(n, ","))
        Else
            TextBox50.Text = Join(n, ",")
        End If

        GroupBox4.Text = "号码框" & n.Length
        n = 求直选补集(n)
        If CheckBox67.Checked Then
            TextBox51.Text = 号码分类显示(Join(n, ","))
        Else
            TextBox51.Text = Join(n, ",")
        End If
        GroupBox3.Text = "补集结果" & n.Count

    End Sub

    Private Sub Button115_Click(sender As System.Object, e As System.EventArgs) Handles Button115.Click
        Try
            My.Computer.Clipboard.SetText(TextBox51.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button114_Click(sender As System.Object, e As System.EventArgs) Handles Button114.Click
        ' Resets both boxes and removes the counts from the group box titles.
        TextBox50.Clear()
        TextBox51.Clear()
        GroupBox4.Text = "号码框"
        GroupBox3.Text = "补集结果"
    End Sub
#End Region

End Class
