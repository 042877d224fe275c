' Drives part of Form1: a menu item that opens the login form on a single tab, helpers that pick
' separators from a 大底 text and filter 直选全集 by 0123D ranges, and the switch between 4-star and
' 5-star mode. The mode switch sets the shared 星数, which later steps read: the sp path, the text
' box lengths, rebuilt sets, and the condition folder under 条件. The 大底拼接 grid takes rows from the
' clipboard or from files, and can lose selected rows or be cleared. 粘贴大底数2 numbers the clipboard
' rows, and 免费版 caps the grid at five rows.
Imports System.Text
Imports Microsoft.VisualBasic.Devices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts clipboard pastes so each row gets the name 测试1, 测试2 and so on; Button95 resets it to
    ''' zero.
    ''' </summary>
    Dim 粘贴大底数2 As Integer

    ''' <summary>
    ''' Shown only in 5-star mode and hidden in 4-star mode.
    ''' </summary>
    Friend WithEvents CheckBox66 As System.Windows.Forms.CheckBox

    Private Sub 绑定手机号ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 绑定手机号ToolStripMenuItem.Click

        ' Both a stored user name and a password must be non-empty; otherwise the message is shown
        ' and the login form stays closed.
        If 用户登录.成功用户名 = "" OrElse 用户登录.成功密码 = "" Then
            MsgBox(Q023)
            Exit Sub
        End If
        With 用户登录
            .Text = ""
            .Show()

            ' A tab page whose Parent is Nothing drops out of TabControl1, so only the page at
            ' index 3 remains visible.
            For i As Integer = 0 To 用户登录.tps.Length - 1
                If i = 3 Then
                    用户登录.tps(i).Parent = 用户登录.TabControl1
                Else
                    用户登录.tps(i).Parent = Nothing
                End If

            Next

        End With
    End Sub

    ''' <summary>
    ''' Returns the least and the most frequent non-digit characters of 大底, or Nothing if it holds
    ''' only digits. With one distinct separator, both entries are that character.
    ''' </summary>
    Private Function 返回大底间分隔符(ByVal 大底 As String) As String()
        Dim 号 As List(Of String) = New List(Of String)
        Dim 数量 As List(Of Integer) = New List(Of Integer)

        For i As Integer = 0 To 大底.Length - 1 Step 1

            If Not IsNumeric(大底(i)) Then
                If 号.Contains(大底(i)) Then
                    数量(号.IndexOf(大底(i))) += 1
                Else
                    号.Add(大底(i))
                    数量.Add(1)
                End If
            End If
        Next

        Dim a = 号.ToArray
        Dim b = 数量.ToArray

        ' Sorts the counts ascending and moves the characters with them. For "12,34,56 78" the
        ' counts are space 1 and comma 2, giving {" ", ","}. The order among equal counts is not
        ' fixed.
        Array.Sort(b, a)

        If 号.Count > 0 Then
            Dim bb(1) As String
            bb(0) = a(0)
            bb(1) = a.Last
            返回大底间分隔符 = bb
        Else
            返回大底间分隔符 = Nothing
        End If

    End Function

    ''' <summary>
    ''' Each range entry must read "min-max", and four entries are expected, one per 0123D position.
    ''' </summary>
    Private Function 大底0123D范围过滤(ByVal 大底() As String, ByVal _0123D容错范围() As String, ByVal _0123D使用() As Boolean) As String()
        Dim 位置() As Integer = {0, 0, 0, 0}
        Dim 位置X() As Integer = {0, 0, 0, 0}
        For i As Integer = 0 To 3

            位置(i) = _0123D容错范围(i).Split("-")(0)
            位置X(i) = _0123D容错范围(i).Split("-")(1)

        Next
        Dim r As New List(Of String)
        Dim bb = 直选全集.ToArray
        For i As Integer = 0 To bb.Length - 1
            Dim y As Integer = 0
            ' Counts come from 统计0123D for this candidate against 大底; c(j) lines up with range j.
            Dim c = 统计0123D(大底, bb(i))

            For j As Integer = 0 To _0123D容错范围.Length - 1
                If _0123D使用(j) = True Then
                    ' Bounds are inclusive: with range "1-3", a count of 2 passes and 4 rejects
                    ' the candidate. A position whose flag is off is never tested.
                    If c(j) >= 位置(j) AndAlso c(j) <= 位置X(j) Then

                    Else
                        y = 1
                        Exit For
                    End If
                End If
            Next
            ' y stays 0 only if every enabled position was within range.
            If y = 0 Then
                r.Add(bb(i))
            End If
        Next

        Return r.ToArray

    End Function

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles _
            RadioButton1.CheckedChanged,
            RadioButton2.CheckedChanged

        Dim rb = DirectCast(sender, RadioButton)
        ' These are the controls found under TabPage4; each one is cast to Panel, and its Tag 四星
        ' or 五星 decides its visibility.
        Dim cs = 找控件组(True, Me, "TabPage4")

        Dim 条件 As New List(Of String)
        ' This event also fires for the button being unchecked, which saves conditions under the
        ' current 星数 instead of loading.
        If rb.Checked Then

            If rb Is RadioButton1 Then
                星数 = 4
                ToolStripStatusLabel1.Text = "现在当前使用星数：" & 星数 & "星 "
                ' Lets the status text repaint before the slow rebuild below.
                Application.DoEvents()
                Panel2.Visible = True
                Panel3.Visible = False

                For Each ipi In cs
                    Dim ps = DirectCast(ipi, Panel)
                    If CStr(ps.Tag) = "四星" Then
                        ps.Visible = True
                    ElseIf CStr(ps.Tag) = "五星" Then
                        ps.Visible = False
                    End If
                Next
                CheckBox66.Visible = False
                Label429.Visible = False
                TextBox5.Visible = False
                Label431.Visible = False
                TextBox7.Visible = False
                Panel60.Visible = False
                大底参数统计.CheckBox6.Visible = False
                Label433.Visible = True
                ComboBox26.Visible = True
                Dim ddd() As String = {"针对 大底 的 特征条件过滤",
                                       "直选过滤",
                                       "组选过滤",
                                       "鉴3匹配过滤",
                                       "大小匹配过滤",
                                       "奇偶匹配过滤",
                                       "三位杀号",
                                       "位置杀号",
                                       "组六跨度组合",
                                       "0123D 统计 装入文本 条件",
                                       "0123D 统计 装入文本 大底",
                                       "和值 设定从小到大的一个组选号码 装入文本",
                                       "跨度对冲组号 装入文本",
                                       "两码对冲 装入 组三 文本",
                                       "大底拼接",
                                       "特征数字杀留杀号"
                                       }
                ' The 4-star list leaves out "0132整数比值过滤", which appears only in the 5-star list.
                ComboBox74.DataSource = ddd.Clone
            Else
                星数 = 5
                ToolStripStatusLabel1.Text = "现在当前使用星数：" & 星数 & "星 "
                Application.DoEvents()
                Panel2.Visible = False
                Panel3.Visible = True

                For Each ipi In cs
                    Dim ps = DirectCast(ipi, Panel)
                    If CStr(ps.Tag) = "四星" Then
                        ps.Visible = False
                    ElseIf CStr(ps.Tag) = "五星" Then
                        ps.Visible = True
                    End If
                Next
                CheckBox66.Visible = True
                Label429.Visible = True
                TextBox5.Visible = True
                Label431.Visible = True
                TextBox7.Visible = True
                Panel60.Visible = True
                大底参数统计.CheckBox6.Visible = True
                Label433.Visible = False
                ComboBox26.Visible = False
                Dim ddd() As String = {"针对 大底 的 特征条件过滤",
                                       "0132整数比值过滤",
                                       "直选过滤",
                                       "组选过滤",
                                       "鉴3匹配过滤",
                                       "大小匹配过滤",
                                       "奇偶匹配过滤",
                                       "三位杀号",
                                       "位置杀号",
                                       "组六跨度组合",
                                       "0123D 统计 装入文本 条件",
                                       "0123D 统计 装入文本 大底",
                                       "和值 设定从小到大的一个组选号码 装入文本",
                                       "跨度对冲组号 装入文本",
                                       "两码对冲 装入 组三 文本",
                                       "大底拼接",
                                       "特征数字杀留杀号"
                                       }
                ComboBox74.DataSource = ddd.Clone
            End If

            If 星数 = 4 Then
                sp = "库内文件\Positioning_array\四星.txt"
            Else
                sp = "库内文件\Positioning_array\五星.txt"
            End If
            ' ssp is rebuilt from the new sp, so it must follow the path choice just above.
            ssp = 组合(sp.ToCharArray, 2)
            ' The two input boxes accept at most one character per star.
            TextBox41.MaxLength = 星数
            TextBox94.MaxLength = 星数
            ' Old filter records belong to the previous mode, so they are cleared before the sets
            ' are regenerated.
            dgv过滤记录.Rows.Clear()
            Application.DoEvents()
            摆形态控件()
            生成直选组选各类型全集()

            导入条件(Me, Application.StartupPath & "\条件\" & 星数 & "星", False)
            调整combobox默认值(Me)
            ToolStripStatusLabel1.Text = "现在已经处于 " & 星数 & "星 "
            Application.DoEvents()

        Else
            保存条件(Me, Application.StartupPath & "\条件\" & 星数 & "星", False)
        End If

    End Sub

    ''' <summary>
    ''' Runs after conditions are loaded, so only boxes left empty get index 0. Boxes whose list
    ''' contains Q024 are always overwritten. Boxes directly on TabPage33 are left alone.
    ''' A list left empty (one filled from a hidden string) keeps no selection.
    ''' </summary>
    Private Sub 调整combobox默认值(ByVal c As Control)

        Dim ipi = 找控件组(True, c, "ComboBox")
        For xx As Integer = 0 To ipi.Length - 1
            ' Boxes whose parent is TabPage33 are skipped by both steps below.
            If ipi(xx).Parent Is TabPage33 Then

            Else
                If CType(ipi(xx), ComboBox).SelectedIndex = -1 OrElse ipi(xx).Text = "" Then
                    If CType(ipi(xx), ComboBox).Items.Contains(Q024) Then
                    ElseIf CType(ipi(xx), ComboBox).Items.Count > 0 Then
                        CType(ipi(xx), ComboBox).SelectedIndex = 0
                    End If
                End If

                Dim mk As String = CStr(ipi(xx).Tag)
                If CType(ipi(xx), ComboBox).Items.Contains(Q024) Then
                    If mk = "大底拼接" Then
                        CType(ipi(xx), ComboBox).Text = Q024
                    Else
                        ' Boxes holding Q024 that are not tagged 大底拼接 get a mode-specific text:
                        ' 大小匹配过滤 in 4-star mode, 奇偶匹配过滤 in 5-star mode.
                        If 星数 = 4 Then
                            CType(ipi(xx), ComboBox).Text = "大小匹配过滤"
                        Else

                            CType(ipi(xx), ComboBox).Text = "奇偶匹配过滤"
                        End If
                    End If
                End If
            End If
        Next

    End Sub
    Private Sub Button97_Click(sender As Object, e As EventArgs)

        ' Shows both mode panels at once, unlike the mode switch, which shows only one.
        Panel2.Visible = True
        Panel3.Visible = True
    End Sub

    Private Sub Button93_Click(sender As Object, e As EventArgs) Handles Button93.Click
        If 免费版 Then
            ' The free cap is checked before the paste, so a sixth row is refused.
            If dgv大底拼接.RowCount >= 5 Then
                MsgBox(Q025)
                Exit Sub
            End If
        End If
        With dgv大底拼接
            ' Only the first number's length is compared with ComboBox4.Text. For example,
            ' {"1234","5678"} with a 4-character selection adds a row holding "1234 5678" and the
            ' count 2.
            Dim b = 返回数字数组(True, My.Computer.Clipboard.GetText)
            If b.Length > 0 Then
                If b(0).Length <> ComboBox4.Text.Length Then
                    MsgBox(Q026)
                    Exit Sub
                End If
                粘贴大底数2 += 1
                .Rows.Add("大底", .RowCount + 1, "测试" & 粘贴大底数2, ComboBox4.Text, Join(b, " "), b.Length)
            End If
        End With
    End Sub

    Private Sub Button92_Click(sender As Object, e As EventArgs) Handles Button92.Click
        OpenFileDialog5.ShowDialog()
    End Sub

    Private Sub OpenFileDialog5_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog5.FileOk
        With dgv大底拼接
            For i As Integer = 0 To OpenFileDialog5.FileNames.Length - 1
                ' Files are read with the system default encoding.
                Dim s = My.Computer.FileSystem.ReadAllText(OpenFileDialog5.FileNames(i), System.Text.Encoding.Default)
                Dim b = 返回数字数组(True, s)
                ' A file yielding no numbers is skipped without a message.
                If b.Length > 0 Then
                    ' A length mismatch or the free cap stops the whole batch, but rows already
                    ' added from earlier files stay.
                    If b(0).Length <> ComboBox4.Text.Length Then
                        MsgBox(Q026)
                        Exit Sub
                    End If
                    If 免费版 Then
                        If .RowCount >= 5 Then
                            MsgBox(Q025)
                            Exit Sub
                        End If
                    End If

                    ' The row is named after the file rather than the paste counter.
                    .Rows.Add("大底", .RowCount + 1, My.Computer.FileSystem.GetName(OpenFileDialog5.FileNames(i)), ComboBox4.Text, Join(b, " "), b.Length)
                End If
            Next

        End With

    End Sub

    Private Sub Button96_Click(sender As Object, e As EventArgs) Handles Button96.Click
        With dgv大底拼接
            ' The selected rows are taken first: removing a row can change the selection.
            For Each r As DataGridViewRow In .SelectedRows.Cast(Of DataGridViewRow).ToList
                .Rows.Remove(r)
            Next

        End With
    End Sub

    Private Sub Button95_Click(sender As Object, e As EventArgs) Handles Button95.Click
        ' Resetting the counter restarts clipboard names at 测试1.
        dgv大底拼接.Rows.Clear()
        粘贴大底数2 = 0
    End Sub

    Private Sub Button94_Click(sender As Object, e As EventArgs) Handles Button94.Click

        ' TextBox12 is placed in the dialog's Tag before it opens, so the dialog's own handlers
        ' can reach that box while it is showing.
        SaveFileDialog2.Tag = TextBox12

        SaveFileDialog2.ShowDialog()
    End Sub
End Class
