' Two layout grids (dgv大底拼接 and dgv大底分割) feed comma-separated results to text boxes, files, the
' clipboard and the grid dgv交集工具. Rows are matched by their code column: each row's
' whitespace-separated number list is reduced to the digits at the positions chosen by a ComboBox
' string. Button90 filters candidate strings against those reductions and writes the survivors to
' TextBox12. Button117, Button116 and Button91 reuse TextBox12, while Button97 fills dgv大底分割,
' which Button98 and Button144 read. Several import paths share the counters 粘贴大底数 and 粘贴大底数2 and
' a five-row cap when 免费版 is set.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps a candidate from 混淆("12345", d2.Length) only if every row whose code shares a
    ''' character with d2 holds that candidate's projection onto that code's positions. The joined
    ''' survivors and their count go to TextBox12 and GroupBox12.
    ''' </summary>
    Private Sub Button90_Click(sender As Object, e As EventArgs) Handles Button90.Click
        Dim 跳出选号 As Integer
        Dim 复制文本 As String
        Dim 不重复集合 As New List(Of String)
        Dim 临时集合 As New List(Of String)
        ' Refilled for each row, so the row's set is copied into 字典 rather than added by
        ' reference; otherwise every entry of 字典 would be the same, last, set.
        Dim 单个数组清除 As New Dictionary(Of String, Integer)
        Dim 字典 As New List(Of Dictionary(Of String, Integer))
        ' Filled in step with 字典, so index k of both lists describes the same grid row.
        Dim 唯一金码集合 As New List(Of String)
        Dim 整理清除 As New List(Of String())
        Dim 分割 As String()
        Dim 金码措施(4) As Integer
        ' Renaming each column to its header text lets cells below be looked up by header string.
        For ii As Integer = 0 To dgv大底拼接.ColumnCount - 1
            dgv大底拼接.Columns(ii).Name = dgv大底拼接.Columns(ii).HeaderText()
        Next
        Dim d2 As String
        Dim 金码数组() As String

        Dim 码1, 码2 As String
        Dim i As Integer
        Dim temp1, temp2, temp3 As Integer
        Dim iii As Integer
        Dim jjj As Integer
        d2 = ComboBox6.Text
        金码数组 = 混淆("12345", d2.Length)

        For i = 0 To dgv大底拼接.RowCount - 1
            If CStr(dgv大底拼接.Rows(i).Cells(0).Value) = "" Then
                Continue For
            End If
            复制文本 = dgv大底拼接.Rows(i).Cells(StringResources.StringTable.GetString(55658)).Value.ToString
            码2 = 复制文本
            跳出选号 = 0
            ' A row counts only if at least one character of its code also appears in d2.
            For iii = 0 To 码2.Length - 1
                If d2.Contains(码2(iii)) Then
                    跳出选号 = 跳出选号 + 1
                    Exit For
                End If
            Next
            If 跳出选号 = 0 Then Continue For

            唯一金码集合.Add(码2)

            分割 = dgv大底拼接.Rows(i).Cells(StringResources.StringTable.GetString(53170)).Value.ToString.Split()
            单个数组清除.Clear()
            ' Example: with d2 "13", code "135" and token "246", positions 0 and 1 match, so the
            ' set gets "24".
            For temp1 = 0 To 分割.Length - 1
                复制文本 = 分割(temp1)
                临时集合.Clear()
                For temp3 = 0 To 码2.Length - 1
                    If d2.Contains(码2(temp3)) Then
                        临时集合.Add(复制文本(temp3))
                    End If
                Next
                If 临时集合.Count = 0 Then Exit For
                复制文本 = Join(临时集合.ToArray, "")
                If Not 单个数组清除.ContainsKey(复制文本) Then
                    单个数组清除.Add(复制文本, 0)
                End If

            Next
            字典.Add(New Dictionary(Of String, Integer)(单个数组清除))
        Next

        临时集合.Clear()
        ' A candidate is dropped at the first row whose set lacks its projection. When no row
        ' qualified, 字典 is empty and every candidate is kept.
        For iii = 0 To 金码数组.Length - 1
            码1 = 金码数组(iii)
            跳出选号 = 0
            For temp1 = 0 To 字典.Count - 1
                码2 = 唯一金码集合(temp1)
                跳出选号 = 0
                不重复集合.Clear()
                ' Position jjj of the candidate pairs with d2(jjj): with d2 "13", code "135" and
                ' candidate "57", both positions match and "57" is looked up.
                For jjj = 0 To 码1.Length - 1
                    If 码2.Contains(d2(jjj)) Then
                        不重复集合.Add(码1(jjj))
                    End If
                Next
                复制文本 = Join(不重复集合.ToArray, "")
                If Not 字典(temp1).ContainsKey(复制文本) Then
                    跳出选号 = 跳出选号 + 1
                    Exit For
                End If
            Next
            If 跳出选号 > 0 Then Continue For
            临时集合.Add(金码数组(iii))
        Next
        TextBox12.Text = Join(临时集合.ToArray, ",")
        GroupBox12.Text = "已得" & 临时集合.Count
    End Sub

    ''' <summary>
    ''' Any exception from the clipboard is caught and discarded, so a failed copy shows no message.
    ''' </summary>
    Private Sub Button91_Click(sender As Object, e As EventArgs) Handles Button91.Click
        Try
            My.Computer.Clipboard.SetText(TextBox12.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds dgv大底分割 from the layout grid using the digit string in ComboBox27.
    ''' </summary>
    Private Sub Button97_Click_1(sender As Object, e As EventArgs) Handles Button97.Click
        Dim 跳出选号 As Integer
        Dim 复制文本 As String
        Dim 金码措施(4) As Integer
        Dim 不重复集合 As New List(Of String)
        Dim 单个数组清除 As New Dictionary(Of String, Integer)
        dgv大底分割.Rows.Clear()
        Dim 分割 As String
        Dim d2 As String
        Dim 数组2_7() As String
        For ii As Integer = 0 To dgv大底拼接.ColumnCount - 1
            dgv大底拼接.Columns(ii).Name = dgv大底拼接.Columns(ii).HeaderText()
        Next
        d2 = ComboBox27.Text
        数组2_7 = 混淆("12345", d2.Length)
        For i As Integer = 0 To dgv大底拼接.RowCount - 1
            If CStr(dgv大底拼接.Rows(i).Cells(0).Value) = "" Then
                Continue For
            End If
            分割 = dgv大底拼接.Rows(i).Cells(StringResources.StringTable.GetString(55658)).Value.ToString()
            跳出选号 = 0
            ' Unlike Button90, a row is kept only if its code contains every character of d2, not
            ' just one.
            For temp1 As Integer = 0 To d2.Length - 1
                If Not 分割.Contains(d2(temp1)) Then 跳出选号 = 跳出选号 + 1 : Exit For
            Next
            If 跳出选号 > 0 Then Continue For
            数组2_7 = dgv大底拼接.Rows(i).Cells(StringResources.StringTable.GetString(53170)).Value.ToString.Split
            不重复集合.Clear()
            单个数组清除.Clear()
            ' Each token is reduced by 按位取号2. Duplicates are dropped while first-seen order is
            ' kept, because the dictionary answers membership and the list keeps order.
            For temp1 As Integer = 0 To 数组2_7.Length - 1
                复制文本 = 按位取号2(数组2_7(temp1), d2, 分割)
                If Not 单个数组清除.ContainsKey(复制文本) Then
                    单个数组清除.Add(复制文本, 0)
                    不重复集合.Add(复制文本)
                End If
            Next
            ' Adds two columns copied from the source row, the comma-joined unique results and
            ' their count.
            dgv大底分割.Rows.Add(dgv大底拼接.Rows(i).Cells(StringResources.StringTable.GetString(53114)).Value, dgv大底拼接.Rows(i).Cells(StringResources.StringTable.GetString(53140)).Value, Join(不重复集合.ToArray, ","), 不重复集合.Count)
        Next
    End Sub

    Private Sub Button98_Click(sender As Object, e As EventArgs) Handles Button98.Click
        Dim 金码() As String
        Dim 临时组 As New List(Of String)
        Dim temp1 As Integer
        Dim 分割 As String
        ' Only rows with a non-blank first cell contribute their column-2 text.
        For temp1 = 0 To dgv大底分割.Rows.Count - 1
            If Not CStr(dgv大底分割(0, temp1).Value) = "" Then
                临时组.Add(dgv大底分割(2, temp1).Value.ToString)
            End If
        Next
        Dim xuanzhe As New FolderBrowserDialog
        ' Cancelling the folder dialog exits before any file is written.
        If xuanzhe.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
        For temp1 = 0 To 临时组.Count - 1
            分割 = 临时组(temp1)
            金码 = 返回数字数组(True, 分割, StringResources.StringTable.GetString(64616))
            ' Each file is named from column 0 of the grid row with the same index as the list
            ' entry. An existing file is overwritten in the system default encoding.
            My.Computer.FileSystem.WriteAllText(xuanzhe.SelectedPath & "\" & dgv大底分割(0, temp1).Value.ToString & ".txt", Join(金码, ","), False, System.Text.Encoding.Default)
        Next
    End Sub

    Private Sub Button99_Click(sender As Object, e As EventArgs) Handles Button99.Click
        ' When 免费版 is set, a fifth existing row blocks the import.
        If 免费版 = True Then
            If dgv大底拼接.RowCount >= 5 Then
                MsgBox("免费版一次只能导入5组！,请点击右上角【免费版】获取测试流程！", , )
                Exit Sub
            End If
        End If
        Dim 临时1 As DataGridView = dgv大底拼接

        Dim 临时2() As String = BRITEREL.返回数字数组(True, TextBox50.Text, StringResources.StringTable.GetString(64616))
        If 临时2.Length > 0 Then
            ' Only the first parsed item's length is compared with ComboBox4's text; later items
            ' are not checked.
            If 临时2(0).Length <> ComboBox4.Text.Length Then
                MsgBox("第一行的大底长度与如1浮123胆哪个位置相同，但长度不相同！")
                Exit Sub
            End If
            粘贴大底数2 = 粘贴大底数2 + 1
            临时1.Rows.Add("如4浮345", 临时1.RowCount + 1, "第" & 粘贴大底数2, ComboBox4.Text, Join(临时2, " "), 临时2.Length)
        End If
        临时1 = Nothing
        ' The tab switches even when nothing was parsed and no row was added.
        TabControl2.SelectedTab = TabPage1
    End Sub

    Private Sub Button117_Click(sender As Object, e As EventArgs) Handles Button117.Click
        Try
            TextBox146.Text = TextBox12.Text
            ' The caption counts the comma-separated items copied from TextBox12.
            GroupBox136.Text = "一期重用（" & 返回数字数组(False, TextBox146.Text, ",").Length & "码）"
            TabControl2.SelectedTab = TabPage32
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button116_Click(sender As Object, e As EventArgs) Handles Button116.Click
        Dim 临时1 As DataGridView
        ' Clearing also resets the shared 粘贴大底数 so the "第N" labels restart at 1.
        If CheckBox172.Checked = True Then
            dgv交集工具.Rows.Clear()
            粘贴大底数 = 0
        End If
        临时1 = dgv交集工具
        Dim 临时2() As String = BRITEREL.返回数字数组(True, TextBox12.Text, StringResources.StringTable.GetString(64616))
        If 免费版 = True Then
            If 临时1.RowCount >= 5 Then
                MsgBox("免费版一次只能导入5组！,请点击右上角【免费版】获取测试流程！", , )
                Exit Sub
            End If
        End If
        粘贴大底数 = 粘贴大底数 + 1
        ' With CheckBox226 on, a row whose items do not include TextBox41's exact text is labelled
        ' "杀码" and coloured red.
        If CheckBox226.Checked = True Then
            If 临时2.Contains(TextBox41.Text) Then
                临时1.Rows.Add("如4浮345", "如4浮345", 临时1.RowCount + 1, "第" & 粘贴大底数, Join(临时2, " "), 临时2.Length, StringResources.StringTable.GetString(65044))
            Else
                临时1.Rows.Add("如4浮345", "如4浮345", 临时1.RowCount + 1, "第" & 粘贴大底数, Join(临时2, " "), 临时2.Length, "杀码")
                临时1.Rows(临时1.RowCount - 1).DefaultCellStyle.BackColor = Color.Red
            End If
        Else
            临时1.Rows.Add("如4浮345", "如4浮345", 临时1.RowCount + 1, "第" & 粘贴大底数, Join(临时2, " "), 临时2.Length, "")
        End If
        TabControl2.SelectedTab = TabPage3
        临时1 = Nothing
    End Sub

    Private Sub Button144_Click_1(sender As Object, e As EventArgs) Handles Button144.Click
        Dim 临时1 As String
        Dim 临时2() As String
        If CheckBox172.Checked = True Then
            dgv交集工具.Rows.Clear()
            粘贴大底数 = 0
        End If
        Dim temp1 As Integer
        ' One dgv交集工具 row is added per dgv大底分割 row, using its column-2 list.
        For temp1 = 0 To dgv大底分割.RowCount - 1
            临时1 = dgv大底分割(2, temp1).Value.ToString
            临时2 = 返回数字数组(True, 临时1, StringResources.StringTable.GetString(64616))
            ' The cap is checked before each row, so hitting it keeps the rows already added and
            ' leaves without switching tabs.
            If 免费版 = True Then
                If dgv交集工具.RowCount >= 5 Then
                    MsgBox("免费版一次只能导入5组！,请点击右上角【免费版】获取测试流程！", , )
                    Exit Sub
                End If
            End If
            粘贴大底数 = 粘贴大底数 + 1
            If CheckBox226.Checked = True Then
                If 临时2.Contains(TextBox41.Text) Then
                    dgv交集工具.Rows.Add("如4浮345", "如4浮345", dgv交集工具.RowCount + 1, "第" & 粘贴大底数, Join(临时2, " "), 临时2.Length, StringResources.StringTable.GetString(65044))
                Else
                    dgv交集工具.Rows.Add("如4浮345", "如4浮345", dgv交集工具.RowCount + 1, "第" & 粘贴大底数, Join(临时2, " "), 临时2.Length, "杀码")
                    dgv交集工具.Rows(dgv交集工具.RowCount - 1).DefaultCellStyle.BackColor = Color.Red
                End If
            Else
                dgv交集工具.Rows.Add("如4浮345", "如4浮345", dgv交集工具.RowCount + 1, "第" & 粘贴大底数, Join(临时2, " "), 临时2.Length, "")
            End If
        Next

        TabControl2.SelectedTab = TabPage3
    End Sub

    ''' <summary>
    ''' Each edit of TextBox41 re-runs Button83's click handler.
    ''' </summary>
    Private Sub TextBox41_TextChanged(sender As Object, e As EventArgs) Handles TextBox41.TextChanged
        Button83.PerformClick()
    End Sub

    ''' <summary>
    ''' Serves two buttons by working on the DataGridView1 and first ComboBox inside whichever group
    ''' box holds the sender.
    ''' </summary>
    Private Sub Button106_Click(sender As Object, e As EventArgs) Handles Button106.Click, Button102.Click
        Dim b1 As Button
        b1 = sender
        Dim g1 As GroupBox
        g1 = b1.Parent
        Dim dgv As DataGridView
        dgv = 找控件(g1, "DataGridView1")
        Dim combo1 As ComboBox
        combo1 = 找控件组(g1, "ComboBox")(0)

        Dim 复制 As String
        Dim 分割() As String
        复制 = My.Computer.Clipboard.GetText()
        分割 = BRITEREL.返回数字数组(False, 复制, ",")
        With dgv
            Dim temp1 As Integer
            Dim bb As String
            For temp1 = 0 To 分割.Length - 1
                If 免费版 = True Then
                    bb = g1.Text
                    ' The five-row cap applies only when the group box caption contains a comma.
                    ' It is tested before every add, so a long paste stops at five rows.
                    If bb.Contains(",") Then
                        If dgv.RowCount >= 5 Then
                            MsgBox("免费版一次只能导入5组！,请点击右上角【免费版】获取测试流程！", , )
                            Exit Sub
                        End If
                    End If
                    bb = Nothing
                End If
                .Rows.Add(分割(temp1), combo1.Text, True)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Same as Button106_Click but splits the clipboard on "|" and applies the cap only to captions
    ''' containing "|".
    ''' </summary>
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click, Button158.Click, Button27.Click, Button18.Click, Button23.Click
        Dim b1 As Button
        b1 = sender
        Dim g1 As GroupBox
        g1 = b1.Parent
        Dim dgv As DataGridView
        dgv = 找控件(g1, "DataGridView1")
        Dim combo1 As ComboBox
        combo1 = 找控件组(g1, "ComboBox")(0)
        Dim 复制 As String
        Dim 分割() As String
        复制 = My.Computer.Clipboard.GetText()
        分割 = BRITEREL.返回数字数组(False, 复制, "|")
        With dgv
            Dim temp1 As Integer
            Dim bb As String
            For temp1 = 0 To 分割.Length - 1
                If 免费版 = True Then
                    bb = g1.Text
                    If bb.Contains("|") Then
                        If dgv.RowCount >= 5 Then
                            MsgBox("免费版一次只能导入5组！,请点击右上角【免费版】获取测试流程！", , )
                            Exit Sub
                        End If
                    End If
                    bb = Nothing
                End If
                .Rows.Add(分割(temp1), combo1.Text, True)
            Next
        End With
    End Sub
End Class
