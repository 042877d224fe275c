' Event handlers for a Windows Forms form that manage number lists and search for random candidate
' numbers. Every handler finds its grid, combo box or spinners inside the sender's GroupBox, so
' one routine can serve many identical groups. The test routine reads its settings from those
' spinners. It scores seeded Rnd candidates against the most recent draws in dgv奖号 using 公式检验,
' keeps those whose hit rate falls inside a band, sorts them and then clicks another button in the
' tab. evaluate fetches a page from the update server and splits out a list of numbers.
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Management

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "任选和复式筛号"

    ''' <summary>
    ''' Rebuilds TextBox46 as a report with two sections, one for TextBox50 and one for TextBox51.
    ''' Each section gives the count from 返回数字数组 and then the output of 排序大底, called with both
    ''' checkbox states. Either checkbox triggers it, and it does nothing when 免费版 is set.
    ''' </summary>
    Private Sub CheckBox58_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox58.CheckedChanged, CheckBox144.CheckedChanged
        If 免费版 Then Exit Sub
        With Me.TextBox46
            .Clear()
            .AppendText("以下号码要求尽量满足任选")
            .AppendText(vbCrLf & "总位数:" + 返回数字数组(True, Me.TextBox50.Text, " ").Length.ToString + "具体的号码行数为:")
            .AppendText(排序大底(Me.TextBox50.Text, Me.CheckBox58.Checked, Me.CheckBox144.Checked))
            .AppendText(vbCrLf + vbCrLf)
            .AppendText("以下号码要求尽量满足复式")
            .AppendText(vbCrLf & "总位数:" + 返回数字数组(True, Me.TextBox51.Text, " ").Length.ToString + "具体的号码行数为:")
            .AppendText(排序大底(Me.TextBox51.Text, Me.CheckBox58.Checked, Me.CheckBox144.Checked))
            ' The appends leave the caret at the end, so these two lines scroll the report back to
            ' its top.
            .SelectionStart = 0
            .ScrollToCaret()
        End With
    End Sub
    ''' <summary>
    ''' Either checkbox only replays Button155's click, so that output is rebuilt with the new check
    ''' state.
    ''' </summary>
    Private Sub CheckBox43_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox43.CheckedChanged, CheckBox145.CheckedChanged
        Me.Button155.PerformClick()
    End Sub
    Private Sub dgv过滤记录_SelectionChanged(sender As Object, e As EventArgs) Handles dgv过滤记录.SelectionChanged
        ' Every selection change is cleared at once, so this grid never keeps a highlighted row.
        Me.dgv过滤记录.ClearSelection()
    End Sub

#End Region

#Region "数据管理"

    ''' <summary>
    ''' Splits the clipboard text with 返回数字数组 and adds one row per entry, with the second cell set
    ''' to True.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Dim hj As Button = sender
        Dim GB As GroupBox = hj.Parent
        Dim dgv As DataGridView = 找控件(GB, "DataGridView1")
        Dim shuzux As String() = 返回数字数组(False, My.Computer.Clipboard.GetText, " ")
        With dgv
            ' In 免费版, rows are added until the grid holds 5, then the message shows and the rest
            ' are dropped. For example, 3 existing rows and 4 clipboard entries add 2 rows.
            For i As Integer = 0 To shuzux.Length - 1
                '限制号码条数【免费版】
                If 免费版 Then If .RowCount >= 5 Then MsgBox("免费版限制号码最多5条，激活软件无限制！") : Exit Sub
                .Rows.Add(shuzux(i), True)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Copies the first cell of each selected row, one per line, from the group's DataGridView1.
    ''' </summary>
    Private Sub Button66_Click(sender As Object, e As EventArgs) Handles Button66.Click, Button73.Click, Button72.Click, Button71.Click, Button70.Click, Button168.Click, Button167.Click, Button166.Click, Button74.Click, Button170.Click, Button172.Click, Button171.Click, Button169.Click, Button178.Click, Button177.Click, Button175.Click, Button176.Click, Button173.Click, Button174.Click, Button85.Click, Button45.Click
        Dim sb = New StringBuilder
        Dim list = New List(Of String)
        Dim hj As Button = sender
        Dim GB As GroupBox = hj.Parent
        Dim dgv As DataGridView = 找控件(GB, "DataGridView1")
        With dgv
            For i As Integer = 0 To .SelectedRows.Count - 1
                sb.AppendLine(.SelectedRows(i).Cells(0).Value)
            Next
            ' With nothing selected the clipboard is left alone, because Clipboard.SetText rejects
            ' an empty string.
            If sb.Length > 0 Then My.Computer.Clipboard.SetText(sb.ToString)
        End With
    End Sub
    ''' <summary>
    ''' Writes the text of the group's first ComboBox into the second cell of every selected row. A
    ''' group with no ComboBox makes the index lookup throw.
    ''' </summary>
    Private Sub Button179_Click(sender As Object, e As EventArgs) Handles Button179.Click, Button186.Click, Button185.Click, Button184.Click, Button183.Click, Button189.Click, Button190.Click, Button188.Click, Button187.Click, Button192.Click, Button194.Click, Button193.Click, Button191.Click, Button199.Click, Button200.Click, Button198.Click, Button197.Click, Button195.Click, Button84.Click, Button40.Click
        Dim datab = New List(Of String)
        Dim hj As Button = sender
        Dim GB As GroupBox = hj.Parent
        Dim cb As ComboBox = 找控件组(GB, "ComboBox")(0)
        Dim dgv As DataGridView = 找控件(GB, "DataGridView1")
        With dgv
            For i As Integer = 0 To .SelectedRows.Count - 1
                .SelectedRows(i).Cells(1).Value = cb.Text
            Next
        End With
    End Sub

#End Region

#Region "软件主测试模块"

    ''' <summary>
    ''' One button both starts and stops the test, and its Text is the state flag. The running loop
    ''' polls that text to notice a stop.
    ''' </summary>
    Private Sub Button203_Click(sender As Object, e As EventArgs)
        If 免费版 Then MsgBox("免费版无此功能！") : Exit Sub
        Dim xuanhaox(0) As Integer
        Dim hj As Button = sender
        Dim GB As GroupBox = hj.Parent
        Dim TP As TabPage = hj.Parent.Parent
        Dim col1 As New DataGridViewTextBoxColumn
        Dim collcb As New DataGridViewCheckBoxColumn
        Dim zhengjiehm = New List(Of String)
        Dim hmm = New List(Of String)
        Dim temp = New List(Of String)
        Dim dc = New List(Of Integer)
        Dim s2 = New StringBuilder
        Dim dict = New Dictionary(Of String, Integer)
        Dim view As DataGridView
        Dim tp_text As String = TP.Text
        Dim biaoti As String()
        Dim rndv As Single
        ' Spinner order matters: 0 is the number of recent draws tested, 1 and 2 are the lower and
        ' upper percent bounds, 3 and 4 set points and rank, and 5 to 7 are the per-part arguments
        ' for 结果取号.
        Dim kk = 找控件组(GB, "NumericUpDown")
        Dim haomazs As Integer = CType(kk(0), NumericUpDown).Value
        Dim quzhong, xiexha As Double
        quzhong = (CType(kk(1), NumericUpDown).Value) / 100
        xiexha = (CType(kk(2), NumericUpDown).Value) / 100
        ' xiexha is the upper bound and quzhong the lower bound, each as a fraction, so 30 becomes
        ' 0.3.
        If xiexha < quzhong Then MsgBox("评测下限百分比不能大于评测上限百分比") : Exit Sub
        Dim points As Integer = CType(kk(3), NumericUpDown).Value
        Dim rank As Integer = CType(kk(4), NumericUpDown).Value
        xuanhaox(0) = CType(kk(5), NumericUpDown).Value
        col1.SortMode = DataGridViewColumnSortMode.NotSortable
        ' xuanhaox only grows when extra spinners exist. The "选全号" and "选2位" branches read
        ' xuanhaox(2), so those groups need eight spinners.
        If kk.Count > 6 Then ReDim Preserve xuanhaox(1) : xuanhaox(1) = CType(kk(6), NumericUpDown).Value
        If kk.Count > 7 Then ReDim Preserve xuanhaox(2) : xuanhaox(2) = CType(kk(7), NumericUpDown).Value
        kk = 找控件组(GB, "ComboBox")
        Dim conn As String
        If kk.Length > 0 Then conn = CType(kk(0), ComboBox).Text Else conn = ""
        kk = 找控件组(GB, "CheckBox")
        ' iswx and pcbstr both come from the first CheckBox. kjj comes from the last one and, when
        ' checked, rejects any candidate string already accepted.
        Dim iswx As Boolean = CType(kk(0), CheckBox).Checked
        Dim pcbstr As Boolean = CType(kk(0), CheckBox).Checked 'proconbin
        Dim kjj As Boolean = CType(kk.Last, CheckBox).Checked     '关键捉捕
        Dim tabctrl As TabControl = 找控件组(TP, "TabControl")(0)

        '开始测试

        If hj.Text = "停止测试" Then
            ' A second click flips the text back. The loop below sees this on its next pass, after
            ' DoEvents, and exits.
            hj.Text = "开始测试"  '标注已点击
            tabctrl.TabPages.Clear()
        Else
            hj.Text = "停止测试"  '标注已点击
            collcb.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            collcb.Width = 23
            tabctrl.TabPages.Clear()

            '生成位数
            For i As Integer = 0 To rank
                ' Builds rank+1 result grids, tab 0 titled "选全号" and the rest "选N位". The column
                ' objects are reused as templates and cloned, so each grid owns its own columns.
                view = New DataGridView
                view.Dock = DockStyle.Fill
                view.AllowUserToAddRows = False
                view.AllowUserToResizeRows = False
                view.RowHeadersVisible = False
                view.SelectionMode = DataGridViewSelectionMode.CellSelect
                view.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                view.BackgroundColor = Color.White
                If i = 0 Then
                    biaoti = New String() {"序号", "位数", "出现次数", "率"}
                    tabctrl.TabPages.Add("选全号")
                Else
                    biaoti = New String() {"序号", "位数", "出现次数", "率"}
                    tabctrl.TabPages.Add("选" & CStr(i) & "位")
                End If
                collcb.HeaderText = "选择查看"
                collcb.Name = collcb.HeaderText
                view.Columns.Add(collcb.Clone)
                For ib As Integer = 0 To biaoti.Length - 1
                    If biaoti(ib) = "序号" Then
                        col1.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    Else
                        col1.AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                    End If
                    col1.HeaderText = biaoti(ib)
                    col1.Name = col1.HeaderText
                    view.Columns.Add(col1.Clone)
                Next
                tabctrl.TabPages(tabctrl.TabPages.Count - 1).Controls.Add(view)
            Next
            ' total is the number of candidates to accept. For example, points 10 and rank 2 give
            ' 10^2 = 100.
            Dim total As Integer = (points ^ rank)
            Dim pll As Integer = 0
            ' Only the first tab's grid receives results.
            view = tabctrl.TabPages(0).Controls(0)
            ' On a rejection xh is decremented, so the loop ends only after total acceptances or a
            ' stop. pll counts every attempt.
            For xh As Integer = 1 To total
                If hj.Text = "开始测试" Then  '标注已停止
                    ToolStripStatusLabel1.Text = tp_text & "测试停止！"
                    Exit Sub
                End If
                pll += 1
                Dim num As Integer = 0
                Dim str As String = ""
                Dim tmpnum As String
                Dim strcount As String
                ' A negative argument reseeds Rnd, so attempt number pll always produces the same
                ' sequence. pll is stored in the 位数 column.
                Rnd(-pll)              '控制结果不随机
                temp.Clear()
                ' Takes column 1 of the last haomazs rows of dgv奖号. A haomazs larger than the row
                ' count gives a negative index.
                For ia As Integer = dgv奖号.RowCount - haomazs To dgv奖号.RowCount - 1      '获取要测试期数
                    tmpnum = dgv奖号(1, ia).Value.ToString
                    temp.Add(tmpnum)
                Next
                ' The loop runs one pass past the last draw. That pass builds a candidate but
                ' never scores it, because of the ie < temp.Count guard, so str ends as that fresh
                ' candidate unless an early exit happened.
                For ie As Integer = 0 To temp.Count
                    If ie < temp.Count Then tmpnum = temp(ie)
                    ' Branches on the containing tab's title. Each draw row consumes new Rnd
                    ' values. In "选1位" the parts already built, in strcount, are passed to 结果取号
                    ' for the next part.
                    Select Case tp_text
                        Case "选全号"
                            hmm.Clear()
                            For ig As Integer = 0 To 2
                                rndv = Rnd()
                                str = rndv.ToString
                                str = 结果取号(str, xuanhaox(ig), "")
                                hmm.Add(str)
                            Next
                            str = Join(hmm.ToArray, " ")
                            If ie < temp.Count AndAlso 公式检验(tp_text, tmpnum, str, conn, False, pcbstr) Then
                                num = num + 1
                            End If
                        Case "选1位"
                            hmm.Clear()
                            strcount = ""
                            For ig As Integer = 0 To 1
                                rndv = Rnd()
                                str = rndv.ToString
                                str = 结果取号(str, xuanhaox(ig), strcount)
                                strcount = strcount + str
                                hmm.Add(str)
                            Next
                            str = Join(hmm.ToArray, " ")
                            If ie < temp.Count AndAlso 公式检验(tp_text, tmpnum, str, conn, iswx, pcbstr) Then
                                num = num + 1
                            End If
                        Case "选2位"
                            hmm.Clear()
                            strcount = ""
                            For ig As Integer = 0 To 2
                                rndv = Rnd()
                                str = rndv.ToString
                                str = 结果取号(str, xuanhaox(ig), strcount)
                                strcount = strcount + str
                                hmm.Add(str)
                            Next
                            str = Join(hmm.ToArray, " ")
                            If ie < temp.Count AndAlso 公式检验(tp_text, tmpnum, str, conn, False, pcbstr) Then
                                num = num + 1
                            End If
                        Case Else
                            rndv = Rnd()
                            str = rndv.ToString
                            str = 结果取号(str, xuanhaox(0), "")
                            If ie < temp.Count AndAlso 公式检验(tp_text, tmpnum, str, conn, False, pcbstr) Then
                                num = num + 1
                            End If
                    End Select
                    ' Stops early once the hit rate already exceeds the upper bound.
                    Dim cxcs As Double = num / haomazs
                    If cxcs > xiexha Then
                        Exit For
                    End If
                    ' Also stops when the current hits plus every remaining row cannot reach the
                    ' lower bound. With 10 draws and a lower bound of 0.3, no hits by ie=7 gives
                    ' (0+2)/10 = 0.2, so it stops.
                    cxcs = (num + (temp.Count - 1 - ie)) / haomazs
                    If cxcs < quzhong Then
                        Exit For
                    End If
                Next
                ' The rate is always divided by haomazs, even after an early exit. Acceptance is
                ' inclusive at both bounds.
                Dim overhzxz As Double = num / haomazs
                If kjj Then
                    If overhzxz >= quzhong AndAlso overhzxz <= xiexha AndAlso Not (dict.ContainsKey(str)) Then
                        ' Column order: check, 序号, 位数 = seed, 出现次数 = formatted rate, 率 = candidate
                        ' string. The sort below parses 出现次数.
                        view.Rows.Add(True, view.RowCount + 1, pll, Format(overhzxz, "0.0000%"), str)
                        ToolStripStatusLabel1.Text = tp_text & "  进行到第：" & CStr(xh) & "个,还剩" & CStr(total - xh) & "个!"
                        dict.Add(str, 0)
                    Else : xh -= 1
                    End If
                Else
                    If overhzxz >= quzhong AndAlso overhzxz <= xiexha Then
                        view.Rows.Add(True, view.RowCount + 1, pll, Format(overhzxz, "0.0000%"), str)
                        ToolStripStatusLabel1.Text = tp_text & "  进行到第：" & CStr(xh) & "个,还剩" & CStr(total - xh) & "个!"
                    Else : xh -= 1
                    End If
                End If
                ' Pumps messages so the stop click and status updates are handled during the long
                ' loop.
                Application.DoEvents()
            Next
            ' Sorts by the rate in 出现次数, read as a number, then renumbers 序号 to match the new order.
            view.Sort(Comparer(Of Object).Create(Function(a, b) Double.Parse(CStr(DirectCast(b, DataGridViewRow).Cells("出现次数").Value).TrimEnd("%"c)).CompareTo(Double.Parse(CStr(DirectCast(a, DataGridViewRow).Cells("出现次数").Value).TrimEnd("%"c)))))
            ' Renumbers 序号 so it follows the sorted order.
            For id = 0 To view.RowCount - 1
                view("序号", id).Value = id + 1
            Next

            hj.Text = "开始测试"
            ' Stores column 0 of the first tested draw row in the TabControl's Tag. Then the tab's
            ' second Button is clicked to continue.
            tabctrl.Tag = Me.dgv奖号(0, Me.dgv奖号.RowCount - haomazs).Value.ToString
            hj = 找控件组(TP, "Button")(1)
            hj.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Requests ShowTheData_KuaiKal with name and xing as the query, after resetting the shared
    ''' cookies field.
    ''' </summary>
    Private Function evaluate(ByVal name As String, ByVal xing As Integer) As String()
        Dim getandpost As New getandpost
        cookies = ""
        Dim name2 As String = "gameName=" + name + "&guizeName=zhi&theFlg=" + xing.ToString
        Dim gethtml As String = getandpost.GetTheMsg(New Uri(UpdateHelper.服务器地址 & "/KJServer/ShowTheData_KuaiKal"), cookies, New Uri(UpdateHelper.服务器地址 & "/KJServer/ShowTheData_KuaiKal?" + name2))
        ' Unescaping twice turns doubly escaped text into plain text.
        gethtml = Regex.Unescape(gethtml)
        gethtml = Regex.Unescape(gethtml)
        Dim s As String
        Dim xy() As String
        Try
            ' Keeps the text between the two comment markers, splits it on spaces and strips the
            ' "大底：" label from each piece. If the markers are missing, the exception is swallowed
            ' and Nothing is returned.
            s = Split(Split(gethtml, "<!------>")(1), "<!--===========-->")(0)
            xy = s.Split(New String() {" "}, StringSplitOptions.RemoveEmptyEntries)
            For i As Integer = 0 To xy.Length - 1
                xy(i) = Replace(xy(i), "大底：", "")
            Next
        Catch ex As Exception

        End Try
        Return xy
    End Function

#End Region

End Class
