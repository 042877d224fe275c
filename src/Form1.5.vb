' Sets up the main form at startup and handles several of its input controls. On Load it writes
' one registry value under LocalMachine and fills combo boxes with results of 组合. It also renames
' grid columns and runs CheckForUpdate on a worker thread, pumping messages until that thread
' ends. It then shows 用户登录, starts Timer3 and loads saved conditions through 导入条件. CheckForUpdate
' may end the whole process before the login dialog appears. The TextBox handlers reuse the shared
' dialogs 快速输入0到9 and 快速输入和值, setting their tb field and hiding checkboxes before showing them
' modally.
Imports BRITEREL.Form1
Imports System.Text

Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.Management
Imports StringResources
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents dgv过滤记录 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Button26 As System.Windows.Forms.Button

#Region "摆控件 Sub 摆形态()"
    '摆控件 Sub 摆形态() '放在窗体Load事件就可以了

    Private Sub 摆形态控件()
        Dim lsl As New List(Of String) '这里可以删除
        ' Each pair passes 混淆's result for one string-table entry and 星数 to 摆控件 with the same
        ' numeric arguments 5, 20, 60, 16. The last argument is the group box itself, except for
        ' GroupBox19 and GroupBox20, which pass Button12 and Button26.
        lsl = 混淆(StringTable.GetString(5524), 星数).ToList
        摆控件(GroupBox14, 5, 20, 60, 16, lsl, GroupBox14)
        lsl = 混淆(StringTable.GetString(5632), 星数).ToList
        摆控件(GroupBox15, 5, 20, 60, 16, lsl, GroupBox15)
        lsl = 混淆(StringTable.GetString(5724), 星数).ToList
        摆控件(GroupBox16, 5, 20, 60, 16, lsl, GroupBox16)
        lsl = 混淆(StringTable.GetString(5816), 星数).ToList
        摆控件(GroupBox17, 5, 20, 60, 16, lsl, GroupBox17)
        lsl = 混淆(StringTable.GetString(5908), 星数).ToList
        摆控件(GroupBox18, 5, 20, 60, 16, lsl, GroupBox18)
        lsl = 混淆(StringTable.GetString(6040), 星数).ToList
        摆控件(GroupBox19, 5, 20, 60, 16, lsl, Button12)
        lsl = 混淆(StringTable.GetString(2708), 星数).ToList
        摆控件(GroupBox20, 5, 20, 60, 16, lsl, Button26)

        ' The list starts with one fixed entry, followed by the type list for 星数; any 星数 other
        ' than 4 selects the 5-star list.
        lsl.Clear() : lsl.Add(StringTable.GetString(63488)) '摆组选类型
        If 星数 = 4 Then
            lsl.AddRange(_4星组选类型)
        Else
            lsl.AddRange(_5星组选类型)
        End If
        摆控件(GroupBox21, 5, 20, 60, 16, lsl, GroupBox21)
        lsl = {StringTable.GetString(63496), StringTable.GetString(63506), StringTable.GetString(63516), StringTable.GetString(63526), StringTable.GetString(63536)}.ToList
        lsl.Add(StringTable.GetString(63546)) '摆大小 奇偶
        摆控件(GroupBox22, 5, 20, 60, 16, lsl, GroupBox22)
    End Sub
#End Region

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

#Region "选择CheckAllGridCells"

        Dim Column1TextBox As DataGridViewTextBoxColumn
        Dim Column1CheckBox As DataGridViewCheckBoxColumn
        Try
            ' OpenSubKey returns Nothing for a missing key, so the next chained call throws. That
            ' exception, and any refusal to write under LocalMachine, is swallowed by the empty
            ' Catch, and Load carries on.
            Dim 注册表键 = My.Computer.Registry.LocalMachine.OpenSubKey(StringTable.GetString(63554), True).OpenSubKey(StringTable.GetString(63574), True).OpenSubKey(StringTable.GetString(63596), True).OpenSubKey(StringTable.GetString(63614), True).OpenSubKey(StringTable.GetString(63646), True).OpenSubKey(StringTable.GetString(63666), True)
            注册表键.SetValue(StringTable.GetString(63682), 0)
            注册表键 = Nothing
        Catch ex As Exception
        End Try


#End Region

        Column1TextBox = New DataGridViewTextBoxColumn()
        Column1CheckBox = New DataGridViewCheckBoxColumn()
        Column1TextBox.SortMode = DataGridViewColumnSortMode.NotSortable
        Column1CheckBox.SortMode = DataGridViewColumnSortMode.NotSortable

        '库号，控件的值

#Region " 和值下拉组合 参数混淆"
        Dim 组合表() As String = 组合(StringTable.GetString(63704).ToCharArray, 4)
        ' Each combo gets its own Clone because combos bound to one array object in the same
        ' BindingContext share a CurrencyManager, so selecting in one would move the others.
        ComboBox26.DataSource = 组合表.Clone '加入列表
        Dim lsl As New List(Of String) '复制备用
        Dim lsh As New List(Of String)
        ' Collects size-1 results first, then size 2, and so on up to size 5, into one list shared
        ' by ComboBox4, 6 and 27.
        For index = 1 To 5
            组合表 = 组合(StringTable.GetString(63704).ToCharArray, index)
            For index2 = 0 To 组合表.Length - 1
                lsl.Add(组合表(index2))
            Next
        Next

        组合表 = lsl.ToArray
        ComboBox4.DataSource = 组合表.Clone
        ComboBox6.DataSource = 组合表.Clone
        ComboBox27.DataSource = 组合表.Clone

        '必出
        组合表 = {StringTable.GetString(35444), StringTable.GetString(63718), StringTable.GetString(63736), StringTable.GetString(63756), StringTable.GetString(63774), StringTable.GetString(63792), StringTable.GetString(63810), StringTable.GetString(63828)}
#End Region

#Region "快速选择N个号组合"

        ' Every control returned here is later cast to ComboBox, so a non-ComboBox match would
        ' throw InvalidCastException out of Load.
        Dim plt() As Control = 找控件组(True, Me, StringTable.GetString(63846))
        lsl.Clear()
        ' lsl is refilled with sizes 1 to 9 from one string, and lsh with sizes 1 to 5 from
        ' another.
        For index = 1 To 9
            组合表 = 组合(StringTable.GetString(63866).ToCharArray, index)
            lsl.AddRange(组合表)


        Next
        lsh.Clear()
        For index = 1 To 5
            组合表 = 组合(StringTable.GetString(18412).ToCharArray, index)
            lsh.AddRange(组合表)
        Next
        For index = 0 To plt.Length - 1

            ' Only combos whose Items already contain the marker entry are rebound; the Tag
            ' chooses the 1-to-5 list or the 1-to-9 list. A Tag matching neither leaves the combo
            ' unchanged.
            If CType(plt(index), ComboBox).Items.Contains(StringTable.GetString(2738)) = True Then

                Dim 标记 As String = plt(index).Tag
                If 标记 = StringTable.GetString(8286) Then
                    CType(plt(index), ComboBox).Items.Clear()
                    ' A fresh List per combo keeps the selections independent, for the same
                    ' CurrencyManager reason as the Clone calls above.
                    CType(plt(index), ComboBox).DataSource = New List(Of String)(lsh)

                ElseIf 标记 = StringTable.GetString(2770) Then
                    CType(plt(index), ComboBox).Items.Clear()
                    CType(plt(index), ComboBox).DataSource = New List(Of String)(lsl)

                End If

            End If
        Next
#End Region

#Region "过滤掉不含有_字符的列名"
        Dim cb1 As DataGridView = dgv交集工具
        For index = 0 To cb1.ColumnCount - 1
            ' Columns whose name lacks the marker get their header text as Name, so those columns
            ' can be addressed as Columns(header).
            If cb1.Columns(index).Name.Contains(StringTable.GetString(63890)) = False Then
                cb1.Columns(index).Name = cb1.Columns(index).HeaderText
            End If
        Next
        cb1 = Nothing
#End Region
#Region "设置列名，增加排序，大底导入下拉"
        Dim c As DataGridView = dgv大底走势导入
        For index = 0 To c.ColumnCount - 1
            c.Columns(index).Name = c.Columns(index).HeaderText
            c.Columns(index).SortMode = DataGridViewColumnSortMode.NotSortable
            ' The first four columns (indexes 0 to 3) are never offered in ComboBox103; every
            ' later header is.
            If index >= 4 Then
                ComboBox103.Items.Add(c.Columns(index).HeaderText)
            End If

        Next
        c = Nothing
#End Region

        ' Fills 基本号码 with the numbers 1 to 12, each formatted with the same format string.
        For index = 1 To 12
            基本号码.Add(Format(index, StringTable.GetString(63896)))
        Next
        dgv过滤记录.RowsDefaultCellStyle.SelectionBackColor = Color.White

#Region "状态栏显示线路测试"


        ' Updater's fields are set before the thread starts, so CheckForUpdate sees them from its
        ' first line.
        Updater.线路 = 7
        Updater.tssl = ToolStripStatusLabel1
        Dim 信 As New System.Threading.Thread(AddressOf CheckForUpdate)
        信.Start()
        ' Load blocks here until the update check ends, pumping messages so the window stays
        ' responsive.
        Do While 信.IsAlive = True : Application.DoEvents() : Loop



#End Region
        MainDataGrid.Rows.Clear()

        用户登录.ShowDialog()

        ' Timer3 starts only after the login dialog closes.
        Timer3.Interval = 1
        Timer3.Start()   '开始更新状态栏
        RadioButton1.Checked = True
        启动标识 = True
        导入条件(Me, Application.StartupPath & StringTable.GetString(63436) & 星数 & StringTable.GetString(63442), False)

        ' Overrides the default RadioButton1 choice when the lottery name contains the marker.
        If Updater.彩票名称.Contains(StringTable.GetString(63904)) Then
            RadioButton138.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Busy-waits 10,000 ms on the calling thread, then ends the process with exit code 0 whatever
    ''' other threads are doing.
    ''' </summary>
    Private Sub ExitAfterDelay()
        Dim s As New Stopwatch
        s.Restart()
        Do While s.ElapsedMilliseconds < 10000
            Application.DoEvents()
        Loop
        Environment.Exit(0)
    End Sub

    ''' <summary>
    ''' Runs on the worker thread started in Form1_Load. If the first file exists, it deletes the
    ''' file at the second path, waits until that file is gone, and renames the first file. It then
    ''' fetches the server version and compares it with the local file version.
    ''' </summary>
    Private Sub CheckForUpdate()
        Dim 服务器版本 As String
        Dim 超时 As New Threading.Thread(AddressOf ExitAfterDelay)

        Dim http As New UpdateHelper.返回网页源码
        Try

            With My.Computer.FileSystem
                If .FileExists(Application.StartupPath & StringTable.GetString(63914)) Then
                    Try
                        If .FileExists(Application.StartupPath & StringTable.GetString(63940)) Then
                            .DeleteFile(Application.StartupPath & StringTable.GetString(63940))
                        End If
                        Do While .FileExists(Application.StartupPath & StringTable.GetString(63940)) : Application.DoEvents() : Loop
                        .RenameFile(Application.StartupPath & StringTable.GetString(63914), StringTable.GetString(63964))   '强制更新另外一个文件

                    Catch ex As Exception
                        ' A failed swap shows the exception text and a fixed message, then the
                        ' version check still runs.
                        MsgBox(ex.Message) : MsgBox(StringTable.GetString(63980))
                    End Try

                End If
            End With
            Try
                服务器版本 = http.返回网页源码(StringTable.GetString(63992), Encoding.UTF8)

                If IsNumeric(服务器版本) AndAlso CDbl(服务器版本.Substring(0, 3)) > CDbl(FileVersionInfo.GetVersionInfo(Application.StartupPath & StringTable.GetString(64080)).FileVersion.Substring(0, 3)) Then
                    Process.Start(Application.StartupPath & StringTable.GetString(63940))
                    ' Exits right after launching the file at the path deleted earlier, so Load
                    ' never reaches the login dialog.
                    Environment.Exit(0)
                End If
            Catch ex As Exception
                Beep() '网络不好，打开窗口
            End Try
        Catch ex As Exception
            Beep() '必须
        End Try
    End Sub
    Private Sub TextBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            ' Any other dragged data leaves Effect at None, so only file drops are accepted.
            e.Effect = DragDropEffects.All
        End If
    End Sub

    Private Sub 访问官网ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 访问官网ToolStripMenuItem.Click
        Process.Start(StringTable.GetString(64108))
    End Sub

    Private Sub CheckBox12_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox12.CheckedChanged
        With CType(sender, CheckBox)
            If .Checked = True Then

                '设置文字是否显示

                .BackgroundImage = Nothing
                .ForeColor = Color.Black
            Else
                ' When unchecked, 画字 draws a string in red over the checkbox, stretched to its
                ' size; checking it removes the image and restores black text.
                .BackgroundImage = 画字(CType(sender, CheckBox), StringTable.GetString(2348), Color.Red)
                .BackgroundImageLayout = ImageLayout.Stretch
                .ForeColor = Color.Red
            End If
        End With
    End Sub

    Private Sub TextBox33_Click(sender As System.Object, e As System.EventArgs)
        With 快速输入0到9
            ' The dialog is a shared instance, so tb must be set to the clicked control before
            ' each ShowDialog.
            .tb = sender
            For index = 5 To 10
                ' Find searches only GroupBox1's direct children, and (0) throws if no checkbox
                ' has the built name. Boxes 5 to 10 stay hidden on the shared instance afterwards.
                CType(.GroupBox1.Controls.Find(StringTable.GetString(64156) & index, False)(0), CheckBox).Visible = False
            Next
            .ShowDialog()
        End With
    End Sub

    Private Sub TextBox45_Click(sender As System.Object, e As System.EventArgs)
        With 快速输入0到9
            .tb = sender
            ' This handler also hides one further checkbox before showing the same dialog.
            CType(.GroupBox1.Controls.Find(StringTable.GetString(3340), False)(0), CheckBox).Visible = False
            For index = 5 To 10
                CType(.GroupBox1.Controls.Find(StringTable.GetString(64156) & index, False)(0), CheckBox).Visible = False
            Next
            .ShowDialog()
        End With
    End Sub

    Private Sub TextBox3_doubleClick(sender As System.Object, e As System.EventArgs)
        With 快速输入和值
            .tb = sender
            Dim j As CheckBox
            ' Every checkbox is made visible first because other handlers leave different ranges
            ' hidden on this shared instance. A child that is not a CheckBox would throw in this
            ' loop.
            For Each j In .GroupBox1.Controls
                j.Visible = True
            Next

            .ShowDialog()
        End With
    End Sub

    Private Sub TextBox14_doubleClick(sender As System.Object, e As System.EventArgs)
        With 快速输入和值
            .tb = sender
            Dim j As CheckBox
            For Each j In .GroupBox1.Controls
                j.Visible = True
            Next

            ' Hides boxes 2 to 5 after the reset.
            For inde = 2 To 5
                CType(.GroupBox1.Controls.Find(StringTable.GetString(64156) & inde, False)(0), CheckBox).Visible = False
            Next
            .ShowDialog()
        End With
    End Sub

    Private Sub TextBox13_doubleClick(sender As System.Object, e As System.EventArgs)
        With 快速输入和值
            .tb = sender
            Dim j As CheckBox
            For Each j In .GroupBox1.Controls
                j.Visible = True
            Next

            ' Hides boxes 14 to 28, leaving the lower numbers and any boxes named otherwise.
            For inde = 14 To 28
                CType(.GroupBox1.Controls.Find(StringTable.GetString(64156) & inde, False)(0), CheckBox).Visible = False
            Next
            .ShowDialog()
        End With
    End Sub

    Private Sub TextBox12_doubleClick(sender As System.Object, e As System.EventArgs)
        With 快速输入和值
            .tb = sender
            Dim j As CheckBox
            ' Same as TextBox3: every box is shown and none is hidden.
            For Each j In .GroupBox1.Controls
                j.Visible = True
            Next

            .ShowDialog()
        End With
    End Sub

    Private Sub TextBox20_doubleClick(sender As System.Object, e As System.EventArgs)
        With 快速输入和值
            .tb = sender
            Dim j As CheckBox
            For Each j In .GroupBox1.Controls
                j.Visible = True
            Next

            ' Step 2 hides the even boxes 2, 4, ... 28, fourteen in all, leaving the odd ones.
            For inde2 = 2 To 28 Step 2
                CType(.GroupBox1.Controls.Find(StringTable.GetString(64156) & inde2, False)(0), CheckBox).Visible = False
            Next
            .ShowDialog()
        End With
    End Sub

    Private Sub TextBox19_doubleClick(sender As System.Object, e As System.EventArgs)
        With 快速输入和值
            .tb = sender
            Dim j As CheckBox
            For Each j In .GroupBox1.Controls
                j.Visible = True
            Next
            CType(.GroupBox1.Controls.Find(StringTable.GetString(16060), False)(0), CheckBox).Visible = False
            CType(.GroupBox1.Controls.Find(StringTable.GetString(64176), False)(0), CheckBox).Visible = False
            ' After hiding two named boxes, hides boxes 23 to 28.
            For inde3 = 23 To 28
                CType(.GroupBox1.Controls.Find(StringTable.GetString(64156) & inde3, False)(0), CheckBox).Visible = False
            Next
            .ShowDialog()
        End With
    End Sub
End Class
