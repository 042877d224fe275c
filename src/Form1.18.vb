' Event handlers on the main form that move lists of numbers (大底) between grids, text boxes, files
' and the clipboard. Text from a grid column Tag, a dropped or opened file, the clipboard, a text
' box or another grid is split into number strings by 返回数字数组. Those strings are appended as
' numbered rows to dgv交集工具, dgv大底走势导入 or dgv条件提取, or converted by 大底直选组选转换 and 返回PK10格式 into lines
' of two-digit tokens in TextBox177. The row eight from the bottom of dgv大底走势 acts as a marker
' row: Button146 paints its cells light blue, and Button581 imports only the columns painted that
' way. When 免费版 is set, each import stops once the target grid holds five rows.
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Text
Imports BRITEREL.config

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each sub makes eight calls with the same first argument, 21, and one flag bit per call, from
    ''' 1 up to 128. DisableSound passes True and enabledSound passes False.
    ''' </summary>
    Public Class UnmanagedCode
        ''' <summary>
        ''' MarshalAs(UnmanagedType.Error) returns the HRESULT as a plain Int32, and the subs below
        ''' ignore it.
        ''' </summary>
        <DllImport("urlmon.dll", CharSet:=CharSet.Auto, SetLastError:=False)> _
        Public Overloads Shared Function CoInternetSetFeatureEnabled(ByVal FeatureEntry As Int32, ByVal dwFlags As Int32, ByVal fEnable As Boolean) As <MarshalAs(UnmanagedType.Error)> Int32
        End Function

        Public Shared Sub DisableSound()
            CoInternetSetFeatureEnabled(21, 1, True)
            CoInternetSetFeatureEnabled(21, 2, True)
            CoInternetSetFeatureEnabled(21, 4, True)
            CoInternetSetFeatureEnabled(21, 8, True)
            CoInternetSetFeatureEnabled(21, 16, True)
            CoInternetSetFeatureEnabled(21, 32, True)
            CoInternetSetFeatureEnabled(21, 64, True)
            CoInternetSetFeatureEnabled(21, 128, True)
        End Sub

        Public Shared Sub enabledSound()
            CoInternetSetFeatureEnabled(21, 1, False)
            CoInternetSetFeatureEnabled(21, 2, False)
            CoInternetSetFeatureEnabled(21, 4, False)
            CoInternetSetFeatureEnabled(21, 8, False)
            CoInternetSetFeatureEnabled(21, 16, False)
            CoInternetSetFeatureEnabled(21, 32, False)
            CoInternetSetFeatureEnabled(21, 64, False)
            CoInternetSetFeatureEnabled(21, 128, False)
        End Sub
    End Class

    Public Class NativeMethods
        ''' <summary>
        ''' dwVolume is one 32-bit value; waveOutSetVolume takes the left channel in the low word
        ''' and the right channel in the high word.
        ''' </summary>
        <DllImport("winmm.dll", EntryPoint:="waveOutSetVolume")> _
        Public Shared Function WaveOutSetVolume(ByVal hwo As IntPtr, ByVal dwVolume As UInt32) As Integer
        End Function
    End Class



    '交集工具禁选所有
    Private Sub Button581_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button581.Click


        Dim bMi As Integer()


        Dim sResult As String
        Dim ArrsTemp As String()
        Dim dgv As DataGridView
        dgv = dgv交集工具

        ' With CheckBox237 checked, the grid is emptied and 粘贴大底数 restarts at 0, so the first new
        ' row is labelled 第1. Unchecked, rows are appended and the counter keeps rising across
        ' clicks.
        If CheckBox237.Checked Then
            dgv交集工具.Rows.Clear()
            粘贴大底数 = 0
        End If

        ' Column 0 is skipped. A column is imported only when its cell in row RowCount - 8 is
        ' LightBlue, the marker Button146 sets, and each marked column must carry its number text
        ' in Tag.
        For i = 1 To dgv大底走势.ColumnCount - 1
            '检测是否设置过条件

            If dgv大底走势.Rows(dgv大底走势.RowCount - 8).Cells(i).Style.BackColor = Color.LightBlue Then
                '返回符合条件的数组 
                sResult = dgv大底走势.Columns(i).Tag.ToString
                ArrsTemp = 返回数字数组(True, sResult, " ")
                ' The cap is checked before the counter rises, so with five rows present the sub
                ' exits without adding a sixth; rows already added in this click stay.
                If 免费版 Then
                    If dgv.RowCount >= 5 Then
                        MsgBox("软件为免费版只支持 五组 ，如果想多组请升级软件！", vbOKOnly)
                        Exit Sub
                    End If
                End If

                粘贴大底数 = 粘贴大底数 + 1

                If CheckBox226.Checked Then


                    ' The first four values returned for these numbers and TextBox41's text fill
                    ' the four columns after the count.
                    bMi = 统计0123D(ArrsTemp, TextBox41.Text)

                    ' RowCount is read before Add, which gives a 1-based serial. For example, the
                    ' row added to an empty grid gets 1. 统计0123D must return at least four values.
                    ' Values past the grid's last column are left out (Mono throws on them).
                    dgv.Rows.Add(New Object() {"√", "√", dgv.RowCount + 1, "第" & 粘贴大底数, Join(ArrsTemp, " "), ArrsTemp.Length, bMi(0), bMi(1), bMi(2), bMi(3), 大底单码排序(ArrsTemp)}.Take(dgv.ColumnCount).ToArray)
                Else

                    ' Without CheckBox226, only the first six columns are filled, and the
                    ' statistic columns stay empty.
                    dgv.Rows.Add("√", "√", dgv.RowCount + 1, "第" & 粘贴大底数, Join(ArrsTemp, " "), ArrsTemp.Length)
                End If

            End If
        Next i

        TabControl2.SelectedTab = TabPage3
        dgv = Nothing

    End Sub



    ''''是导入大底
    Private Sub dgv大底走势_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv大底走势.MouseLeave
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub dgv大底走势_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgv大底走势.SelectionChanged
        ' Clearing CurrentCell on every selection change leaves no cell current in this grid.
        dgv大底走势.CurrentCell = Nothing

    End Sub
    Private Sub Button583_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button583.Click
        dgv大底走势导入.Rows.Clear()
    End Sub
    ''' <summary>
    ''' Accepts exactly one dropped file whose extension is exactly ".txt"; the comparison is
    ''' case-sensitive, so ".TXT" is refused. When RadioButton173 is checked, it also clears dgv奖号
    ''' and starts Timer1 at a 1 ms interval.
    ''' </summary>
    Private Sub TextBox175_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextBox175.DragDrop

        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim str As String() = e.Data.GetData(DataFormats.FileDrop)
            If str.Count = 1 Then
                If My.Computer.FileSystem.GetFileInfo(str(0)).Extension = ".txt" Then
                    TextBox175.Text = str(0)
                    If RadioButton173.Checked Then
                        dgv奖号.Rows.Clear()
                        Timer1.Interval = 1
                        Timer1.Start()
                    End If
                Else
                    MsgBox("请不要拖动非 Txt文本格式文件到此")
                End If
            Else
                MsgBox("请只拖动一个文件到此")
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' DragDrop only fires after DragEnter sets an Effect. Any file drop is accepted here, and the
    ''' extension is checked only when the files are dropped.
    ''' </summary>
    Private Sub TextBox175_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TextBox175.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Bound to two buttons, so either one empties dgv奖号.
    ''' </summary>
    Private Sub Button584_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button584.Click, Button202.Click
        dgv奖号.Rows.Clear()
    End Sub
    Private Sub dgv大底走势导入_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles dgv大底走势导入.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Each dropped .txt file becomes one row holding a serial number, the file name, its numbers
    ''' joined by spaces, and their count. Other files get a message and are skipped, and the loop
    ''' continues with the rest.
    ''' </summary>
    Private Sub dgv大底走势导入_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles dgv大底走势导入.DragDrop
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then

            Dim str As String() = e.Data.GetData(DataFormats.FileDrop)
            Dim dgvw As DataGridView

            Dim strRead As String
            Dim ArrTemp As String()

            dgvw = dgv大底走势导入

            For i As Integer = 0 To str.Length - 1
                If My.Computer.FileSystem.GetFileInfo(str(i)).Extension <> ".txt" Then
                    MsgBox("不是有效的大底文件，请重新拖入", )
                    Continue For
                End If
                ' The file is always decoded as GB2312, whatever encoding it was saved in.
                strRead = My.Computer.FileSystem.ReadAllText(str(i), System.Text.Encoding.GetEncoding("GB2312"))
                ArrTemp = 返回数字数组(True, strRead, " ")
                ' The cap is checked before each add, so the sixth file ends the sub and later
                ' files are not read.
                If 免费版 Then
                    If dgvw.RowCount >= 5 Then
                        MsgBox("软件为免费版只支持 五组 ，如果想多组请升级软件！", vbOKOnly)
                        Exit Sub
                    End If
                End If

                ' The serial is RowCount + 1 read before Add; on an empty grid, the first file
                ' gets 1.
                dgvw.Rows.Add(dgvw.RowCount + 1, My.Computer.FileSystem.GetName(str(i)), Join(ArrTemp, " "), ArrTemp.Length)
            Next

            dgvw = Nothing

        End If

    End Sub

    Private Sub Button145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button145.Click
        OpenFileDialog6.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs once the user confirms OpenFileDialog6. Each selected file is read with
    ''' Encoding.Default and added as a row of serial number and joined numbers. CheckBox151 decides
    ''' whether earlier rows are kept.
    ''' </summary>
    Private Sub OpenFileDialog6_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog6.FileOk

        Dim strRead As String
        Dim ArrTemp As String()
        Dim dgvw As DataGridView

        dgvw = dgv条件提取

        If CheckBox151.Checked Then
            dgvw.Rows.Clear()
        End If
        For i = 0 To OpenFileDialog6.FileNames.Length - 1
            strRead = My.Computer.FileSystem.ReadAllText(OpenFileDialog6.FileNames(i), System.Text.Encoding.Default)

            ArrTemp = 返回数字数组(True, strRead, " ")
            If 免费版 Then
                If dgvw.RowCount >= 5 Then
                    MsgBox("软件为免费版只支持 五组 ，如果想多组请升级软件！", vbOKOnly)
                    Exit Sub
                End If
            End If

            dgvw.Rows.Add(dgvw.RowCount + 1, Join(ArrTemp, " "))
        Next
        ' Scrolls the newest row into view and shows the total row count in the group box caption.
        dgvw.FirstDisplayedScrollingRowIndex = dgvw.RowCount() - 1
        GroupBox138.Text = "导入文件 总计：" & dgvw.RowCount
        dgvw = Nothing

    End Sub

    ''' <summary>
    ''' Puts the check mark in the first column of every dgv交集工具 row.
    ''' </summary>
    Private Sub Button586_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim dr As DataGridView
        dr = dgv交集工具


        For i As Integer = 0 To dr.RowCount - 1
            dr.Rows(i).Cells(0).Value = "√"
        Next

        dr = Nothing
    End Sub

    Private Sub Button587_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim dr As DataGridView
        dr = dgv交集工具


        For i As Integer = 0 To dr.RowCount - 1

            ' Toggles each row. A cell holding exactly √ becomes empty; anything else, including
            ' Nothing (which CStr turns into an empty string), becomes √.
            If CStr(dr.Rows(i).Cells(0).Value) = "√" Then
                dr.Rows(i).Cells(0).Value = ""
            Else

                dr.Rows(i).Cells(0).Value = "√"
            End If


        Next

        dr = Nothing
    End Sub

    Private Sub Button588_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button588.Click

        Dim siStart As Integer
        Dim siEnd As Integer
        Dim slistPosition As New List(Of String)

        Dim i As Integer


        Dim dr As DataGridView
        Dim u As Boolean

        dr = dgv交集工具

        If dr.RowCount > 0 Then

            Try

                ' Both numeric boxes hold 1-based row numbers, so one is subtracted from each.
                ' Rows in the inclusive range get √ and all others are cleared. For example, 2 and
                ' 4 mark indices 1 to 3. If the start is past the end, no row is marked.
                siStart = Convert.ToInt32(Me.NumericUpDown71.Value) - 1
                siEnd = Convert.ToInt32(Me.NumericUpDown70.Value) - 1

                For i = 0 To dr.RowCount - 1

                    '多选操作 

                    u = i >= siStart AndAlso i <= siEnd

                    If u Then
                        dr.Rows(i).Cells(0).Value = "√"
                    Else
                        dr.Rows(i).Cells(0).Value = ""
                    End If

                Next
                MsgBox("操作已完成 ，请到交集工具查看！", )


            Catch ex As Exception

            End Try


        End If
        dr = Nothing
    End Sub


    Private Sub Button589_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button589.Click

        ' Numbers from the clipboard are shown in TextBox176 with their count and then converted.
        ' Any exception leaves the boxes as far as they got.
        Dim str As String = My.Computer.Clipboard.GetText
        Dim Arrs As String() = 返回数字数组(True, str, " ")

        Try

            TextBox176.Text = Join(Arrs, " ")
            GroupBox166.Text = "大底 总数量：" & Arrs.Length
            大底直选组选转换()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button592_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button592.Click


        Try
            ' SetText throws on an empty string, and the Catch turns that into a no-op.
            My.Computer.Clipboard.SetText(TextBox177.Text)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button590_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button590.Click

        大底直选组选转换()

    End Sub



    Private Sub Button585_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button585.Click

        Dim DC As New Dictionary(Of String, Integer)
        Dim Arrs As String()
        Dim i As String

        ' Loads TextBox29's numbers into the conversion source box, switches to the conversion
        ' tab, and converts.
        Arrs = 返回数字数组(True, TextBox29.Text, " ")

        TextBox176.Text = Join(Arrs, " ")
        GroupBox166.Text = "大底 总数量：" & Arrs.Length

        TabControl2.SelectedTab = TabPage5
        TabControl7.SelectedIndex = 1
        大底直选组选转换()

    End Sub

    ''' <summary>
    ''' Reads TextBox176 each time instead of taking an argument, so callers must fill that box
    ''' first. Output goes to TextBox177, one group per line. The count shown is taken after
    ''' 返回PK10格式 drops strings.
    ''' </summary>
    Private Sub 大底直选组选转换()
        Dim DC As New Dictionary(Of String, Integer)
        Dim Arrs As String()
        Dim i As String

        Arrs = 返回数字数组(True, TextBox176.Text, " ")
        Arrs = 返回PK10格式(Arrs)

        TextBox177.Text = Join(Arrs.ToArray, Constants.vbCrLf)
        GroupBox167.Text = "组选 总数量：" & Arrs.Length
    End Sub

    ''' <summary>
    ''' Turns each digit string into space-separated two-digit tokens: digit 0 becomes 10, and any
    ''' other digit d becomes 0d. For example, "305" gives "03 10 05". Strings for which 返回有重复
    ''' returns True produce no output line.
    ''' </summary>
    Friend Function 返回PK10格式(ByVal ss As String()) As String()

        Dim DS As New List(Of String)
        Dim A As New List(Of String)

        For i As Integer = 0 To ss.Length - 1

            If 返回有重复(ss(i)) Then
                Continue For
            Else
                ' A is reset only for strings that are kept, just before they are filled in.
                A.Clear()
            End If

            For ii As Integer = 0 To ss(i).Length - 1

                If ss(i)(ii) = "0" Then
                    A.Add("10")
                Else
                    A.Add("0" & ss(i)(ii))
                End If

            Next

            DS.Add(Join(A.ToArray, " "))

        Next

        Return DS.ToArray

    End Function

    '解包到大底直选
    Private Sub Button593_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button593.Click
        Dim DC As New Dictionary(Of String, Integer)
        Dim Arrs As String()
        Dim i As String

        ' Same steps as Button585, but the source numbers come from TextBox50.
        Arrs = 返回数字数组(True, TextBox50.Text, " ")

        TextBox176.Text = Join(Arrs, " ")
        GroupBox166.Text = "大底 总数量：" & Arrs.Length

        TabControl2.SelectedTab = TabPage5
        TabControl7.SelectedIndex = 1
        大底直选组选转换()
    End Sub

    Private Sub RadioButton176_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim RadioButton As RadioButton = CType(sender, RadioButton)
        ' CheckedChanged fires for both the radio button being unchecked and the one being
        ' checked. Acting only on the checked one runs the conversion once per switch.
        If RadioButton.Checked Then
            大底直选组选转换()
        End If

    End Sub

    Private Sub Button146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button146.Click

        Dim siStart As Integer
        Dim siEnd As Integer
        Dim slistPosition As New List(Of String)

        Dim i As Integer


        Dim dr As DataGridView
        Dim u As Boolean

        dr = dgv大底走势

        If dr.RowCount > 0 Then

            Try

                ' Selects columns by 1-based index, with column 0 excluded by the loop, over an
                ' inclusive range. Each column's cell in the marker row RowCount - 8 becomes
                ' LightBlue inside the range and Color.Empty outside it. Button581 reads this
                ' marker. With fewer than eight rows, the index is negative and the Catch leaves
                ' the grid unchanged.
                siStart = Convert.ToInt32(Me.NumericUpDown374.Value)
                siEnd = Convert.ToInt32(Me.NumericUpDown373.Value)

                For i = 1 To dr.ColumnCount - 1

                    '多选操作 

                    u = i >= siStart AndAlso i <= siEnd

                    If u Then
                        dr.Rows(dr.RowCount - 8).Cells(i).Style.BackColor = Color.LightBlue

                    Else
                        dr.Rows(dr.RowCount - 8).Cells(i).Style.BackColor = Color.Empty
                    End If

                Next
                MsgBox("操作已完成 ，请到交集工具查看！", )


            Catch ex As Exception

            End Try


        End If
        dr = Nothing

    End Sub

    Private Sub Button147_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button147.Click
        TextBox176.Clear()
    End Sub

    Private Sub Button148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button148.Click
        TextBox177.Clear()
    End Sub

    Private Sub 个人中心ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 个人中心ToolStripMenuItem.Click


    End Sub



    Private Sub Button596_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button596.Click

        '解包到 大底
        Dim iStr As String
        Dim ArrsTemp As String()

        ' The cap is checked once up front and again before every row.
        If 免费版 Then
            If dgv大底走势导入.RowCount >= 5 Then
                MsgBox("软件为免费版只支持 五组 ，如果想多组请升级软件！", vbOKOnly)
                Exit Sub
            End If
        End If

        Dim dgv As DataGridView
        dgv = dgv大底走势导入

        If CheckBox25.Checked Then
            dgv.Rows.Clear()
        End If

        iStr = My.Computer.Clipboard.GetText
        ArrsTemp = 返回数字数组(True, iStr, " ")


        ' Rows come from column 1 of dgv提取结果. Each value is split on whitespace into one group,
        ' and that cell must not be Nothing.
        For i2 = 0 To dgv提取结果.RowCount - 1

            iStr = dgv提取结果.Item(1, i2).Value.ToString
            ArrsTemp = iStr.Split

            If 免费版 Then
                If dgv.RowCount >= 5 Then
                    MsgBox("软件为免费版只支持 五组 ，如果想多组请升级软件！", vbOKOnly)
                    Exit Sub
                End If
            End If

            粘贴大底数1 = 粘贴大底数1 + 1

            ' Columns are serial number, 第n label, joined numbers and count, matching the layout
            ' of the file-drop import into the same grid.
            dgv.Rows.Add(dgv.RowCount + 1, "第" & 粘贴大底数1, Join(ArrsTemp, " "), ArrsTemp.Length)

        Next


        dgv = Nothing
        TabControl2.SelectedTab = TabPage40


    End Sub

End Class
