' Event handlers and helpers of Form1 that move lists of numbers into text boxes and
' DataGridViews. A filtered list goes to TextBox50 with its complement in TextBox51, can be sorted
' into a report in TextBox46, and can then be regrouped by type. Many handlers are shared by
' several buttons: each one walks from the sender to its Parent GroupBox and searches that box's
' controls, so every such GroupBox must contain the controls the handler looks for. Numbers come
' from files, the clipboard or text boxes through 返回数字数组 and are added as grid rows. When 免费版 is
' set, several paths stop with a message once the grid already holds five rows.
Imports System.Text
Imports Microsoft.Win32
Imports System.Management
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because the field is WithEvents, the Handles clause of OpenFileDialog2_FileOk attaches to
    ''' whatever dialog instance is assigned to it.
    ''' </summary>
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog

    ''' <summary>
    ''' RadioButton101 picks the branch. If it is checked, the list is used as given; otherwise it
    ''' is first passed through 转组. In both branches the list and its complement are written out
    ''' with their counts. The TextBox46 report is built only when 免费版 is off and CheckBox24 is
    ''' checked.
    ''' </summary>
    Private Sub 过滤结果处理(lst As List(Of String))
        Dim s() As String
        If RadioButton101.Checked Then
            TextBox50.Text = Join(lst.ToArray, VeryPDM)
            GroupBox4.Text = VeryPD_numbers & lst.Count
            TextBox47.Text = lst.Count.ToString
            s = 求直选补集(lst.ToArray)
            TextBox51.Text = Join(s, VeryPDM)
            GroupBox3.Text = 补码 & s.Count
        Else
            ' lst is replaced here, so the counts shown below and in the TextBox46 header are
            ' those of the converted list.
            lst = 转组(lst.ToArray)
            TextBox50.Text = Join(lst.ToArray, VeryPDM)
            GroupBox4.Text = VeryPD_numbers & lst.Count
            TextBox47.Text = lst.Count.ToString
            s = 求组选补集(lst.ToArray)
            TextBox51.Text = Join(s, VeryPDM)
            GroupBox3.Text = 补码 & s.Count
        End If
        With TextBox46
            If 免费版 Then
                .Clear()
                .AppendText(".....更多功能请升级到专业版.....")
            Else
                .Clear()
                If CheckBox24.Checked Then
                    .AppendText("—————过滤前点击““选定号码行””、““反选删行””按钮—————")
                    .AppendText(VeryPD_numbers & lst.Count & VeryPD_zhushu)
                    ' 排序大底 reads the text just written to TextBox50 and TextBox51, so those boxes
                    ' must be filled before this point.
                    .AppendText(排序大底(TextBox50.Text, CheckBox58.Checked, CheckBox144.Checked))
                    .AppendText(VeryPD__line)
                    .AppendText(VeryPDM)
                    .AppendText(VeryPD_numbers & s.Count() & VeryPD_zhushu)
                    .AppendText(排序大底(TextBox51.Text, CheckBox58.Checked, CheckBox144.Checked))
                    ' The appends leave the caret at the end, so the box is scrolled back to the
                    ' top.
                    .SelectionStart = 0
                    .ScrollToCaret()
                End If
            End If
        End With
        ' This runs last so that the TextBox46 report above is built from the plain joined text,
        ' not the grouped text.
        If CheckBox67.Checked Then
            TextBox50.Text = 号码分类显示(TextBox50.Text)
            TextBox51.Text = 号码分类显示(TextBox51.Text)
        End If
    End Sub

    ''' <summary>
    ''' Each number is put into a bucket at index (type + 1), so a type of -1 lands in bucket 0. The
    ''' loop 0 To Length creates Length + 1 buckets, which covers types -1 through Length - 1.
    ''' Buckets are joined with VeryPDM and the buckets themselves with dis, and empty buckets still
    ''' give empty segments. Example: a type table of 5 entries gives 6 buckets.
    ''' </summary>
    Private Function 号码分类显示(s As String) As String
        Dim typ, t As Integer
        If s = "" Then Return ""
        Dim ns() As String = s.Split({VeryPDM}, StringSplitOptions.RemoveEmptyEntries)
        Dim lss As New List(Of List(Of String))
        Dim res As New List(Of String)
        ' A 星数 of 4 selects the four-star type table; any other value selects the five-star table.
        If 星数 = 4 Then
            For t = 0 To _4星组选类型.Length
                lss.Add(New List(Of String))
            Next
        Else
            For t = 0 To _5星组选类型.Length
                lss.Add(New List(Of String))
            Next
        End If
        For t = 0 To ns.Length - 1
            s = ns(t)
            typ = 返回直选号码类型的编号(ns(t))
            lss(typ + 1).Add(ns(t))
        Next
        For t = 0 To lss.Count - 1
            res.Add(Join(lss(t).ToArray(), VeryPDM))
        Next
        Return Join(res.ToArray(), dis)
    End Function

    ''' <summary>
    ''' Loads the conditions from TJ_ls.sai in the startup folder, resets the combobox defaults,
    ''' unchecks CheckBox149 and clears the filter record grid.
    ''' </summary>
    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        导入条件(Me, Application.StartupPath & "\" & "TJ_ls.sai", True)
        调整combobox默认值(Me)
        Me.CheckBox149.Checked = False
        dgv过滤记录.Rows.Clear()
    End Sub

    ''' <summary>
    ''' TextBox58 receives, in ascending order, the digits 0–9 that do not appear in TextBox55.
    ''' Example: "135" gives "0246789". Characters that are not digits have no effect.
    ''' </summary>
    Private Sub TextBox55_TextChanged(sender As Object, e As EventArgs) Handles TextBox55.TextChanged
        Dim s As String = TextBox55.Text
        Dim lst As New List(Of String)
        For i As Integer = 0 To 9
            If Not s.Contains(i.ToString) Then
                lst.Add(i.ToString)
            End If
        Next
        TextBox58.Text = Join(lst.ToArray, "")
    End Sub

    ''' <summary>
    ''' Each selected file is read with Encoding.Default and parsed. A row is added holding two
    ''' blank cells, a serial number of RowCount + 1, the file name, the joined numbers and their
    ''' count.
    ''' </summary>
    Private Sub OpenFileDialog2_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk
        Dim filename, s() As String
        With dgv交集工具
            For t As Integer = 0 To OpenFileDialog2.FileNames.Length - 1
                filename = My.Computer.FileSystem.ReadAllText(OpenFileDialog2.FileNames(t), Encoding.Default)
                s = 返回数字数组(True, filename, StringResources.StringTable.GetString(64616))
                If 免费版 Then
                    ' The limit is checked before each file, and Exit Sub skips every remaining
                    ' file.
                    If .RowCount >= 5 Then
                        MsgBox(免费版本限制红球切换组数)
                        Exit Sub
                    End If
                End If
                .Rows.Add("", "", .RowCount + 1, My.Computer.FileSystem.GetName(OpenFileDialog2.FileNames(t)), Join(s, VeryPDM), s.Length)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Shared by ten buttons. Each button's parent GroupBox must hold a DataGridView and at least one
    ''' ComboBox. The first ComboBox's text goes into the second column.
    ''' </summary>
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click, Button124.Click, Button120.Click, Button100.Click, Button140.Click, Button136.Click, Button132.Click, Button128.Click, Button43.Click, Button62.Click
        Dim btn As Button = sender
        Dim gb As GroupBox = btn.Parent
        Dim dgv As DataGridView = 找控件(gb, "DataGridView")
        Dim cmb As ComboBox = 找控件组(gb, "ComboBox")(0)
        With dgv
            ' The whole clipboard text is parsed with a first argument of False, where the file
            ' paths pass True. Each item becomes a row of item, first ComboBox text and True.
            Dim s As String = My.Computer.Clipboard.GetText()
            Dim ss() As String = 返回数字数组(False, s, StringResources.StringTable.GetString(64898))
            For t As Integer = 0 To ss.Length - 1
                If 免费版 Then
                    ' The five-row limit applies only to GroupBoxes whose caption contains "胆".
                    If gb.Text.Contains("胆") AndAlso .RowCount >= 5 Then
                        MsgBox(免费版本限制红球切换组数)
                        Exit Sub
                    End If
                End If
                s = ss(t)
                .Rows.Add(s, cmb.Text, True)
            Next
        End With
    End Sub

    Private Sub dgv交集工具_DragDrop(sender As Object, e As DragEventArgs) Handles dgv交集工具.DragDrop
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim s() As String, txt As String, num() As String
            s = e.Data.GetData(DataFormats.FileDrop)
            With dgv交集工具
                For t As Integer = 0 To s.Length - 1
                    ' The extension test is an exact, case-sensitive string compare, so only
                    ' ".sai" passes. Other files get a message and are skipped, while the loop
                    ' goes on.
                    If My.Computer.FileSystem.GetFileInfo(s(t)).Extension <> ".sai" Then MsgBox("该软件不支持该文件") : Continue For
                    ' Dropped files are read as GB2312, whereas files chosen in the dialog are
                    ' read with Encoding.Default.
                    txt = My.Computer.FileSystem.ReadAllText(s(t), System.Text.Encoding.GetEncoding("GB2312"))
                    num = 返回数字数组(True, txt, StringResources.StringTable.GetString(64616))
                    If 免费版 Then
                        ' Unlike the shared button handler, this limit applies regardless of any
                        ' caption.
                        If dgv交集工具.RowCount >= 5 Then
                            MsgBox(免费版本限制红球切换组数)
                            Exit Sub
                        End If
                    End If
                    .Rows.Add("", "", .RowCount + 1, My.Computer.FileSystem.GetName(s(t)), Join(num, VeryPDM), num.Length)
                Next
            End With
        End If
    End Sub

    Private Sub dgv交集工具_DragEnter(sender As Object, e As DragEventArgs) Handles dgv交集工具.DragEnter
        If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
            ' Without a non-None Effect here, the drop is refused and DragDrop never fires.
            e.Effect = DragDropEffects.All
        End If
    End Sub

    Private Sub 更新数据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 更新数据ToolStripMenuItem.Click
        ' The folder name embeds 星数; for example, 4 gives "\排列4条件" under the startup path. The
        ' ShowDialog result is not checked here.
        OpenFileDialog1.InitialDirectory = Application.StartupPath & "\排列" & 星数 & "条件"
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub 保存配置文件ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 保存配置文件ToolStripMenuItem.Click
        SaveFileDialog1.InitialDirectory = Application.StartupPath & "\排列" & 星数 & "条件"
        ' The default name is a 14-digit timestamp (year, month, day, hour, minute, second), so
        ' saved names sort by time.
        SaveFileDialog1.FileName = Format(Now, "yyyyMMddHHmmss")
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button4.Click, Button6.Click, Button8.Click, Button10.Click, Button12.Click, Button26.Click, Button41.Click, Button50.Click
        Dim gb As GroupBox = CType(sender, Button).Parent

        For Each cbx As Control In gb.Controls
            ' Matching on GetType.Name finds only controls whose exact type is CheckBox, and only
            ' direct children of the GroupBox. CheckBoxes with empty text are left alone.
            If cbx.GetType.Name = "CheckBox" Then
                If CType(cbx, CheckBox).Text <> "" Then
                    CType(cbx, CheckBox).Checked = True
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Flips every direct-child CheckBox that has non-empty text, using the same matching rule as
    ''' Button1_Click.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click, Button3.Click, Button5.Click, Button7.Click, Button9.Click, Button11.Click, Button13.Click, Button30.Click, Button49.Click
        Dim gb As GroupBox = CType(sender, Button).Parent
        For Each cbx As Control In gb.Controls
            If cbx.GetType.Name = "CheckBox" Then
                If CType(cbx, CheckBox).Text <> "" Then
                    If CType(cbx, CheckBox).Checked Then
                        CType(cbx, CheckBox).Checked = False
                    Else
                        CType(cbx, CheckBox).Checked = True
                    End If
                End If
            End If
        Next
    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click, Button127.Click, Button123.Click, Button119.Click, Button143.Click, Button139.Click, Button135.Click, Button131.Click, Button61.Click, Button65.Click
        Dim btn As Button = sender
        Dim gb As GroupBox = btn.Parent
        ' The text box, ComboBox and grid are all looked up inside the sender's own GroupBox.
        Dim txt As TextBox = 找控件(gb, "TextBox58")
        Dim cmb As ComboBox = 找控件组(gb, "ComboBox")(0)
        Dim dgv As DataGridView = 找控件(gb, "DataGridView")
        Dim s() As String
        With dgv
            s = 返回数字数组(True, txt.Text, StringResources.StringTable.GetString(64898))
            ' The limit is checked once, before the loop, so every parsed item of one click is
            ' added together.
            If 免费版 Then
                If gb.Text.Contains("胆") AndAlso .RowCount >= 5 Then
                    MsgBox(免费版本限制红球切换组数)
                    Exit Sub
                End If
            End If
            For t As Integer = 0 To s.Length - 1
                .Rows.Add(s(t), cmb.Text, True)
            Next
            ' The text box is cleared only after the rows are added; on the early exit its text
            ' stays.
            txt.Clear()
        End With
    End Sub

    ''' <summary>
    ''' Uses the first DataGridView among the button's siblings. If there is none, the empty placeholder
    ''' grid stays and nothing is removed.
    ''' </summary>
    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click, Button16.Click, Button33.Click, Button108.Click, Button104.Click, Button126.Click, Button122.Click, Button118.Click, Button142.Click, Button138.Click, Button134.Click, Button130.Click, Button160.Click, Button29.Click, Button20.Click, Button164.Click, Button25.Click, Button60.Click, Button64.Click, Button88.Click, Button67.Click
        Dim dgv As New DataGridView
        For Each c As Control In CType(sender, Button).Parent.Controls
            If TypeOf c Is DataGridView Then
                dgv = c
                Exit For
            End If
        Next
        With dgv
            ' The selected rows are taken first: removing a row can change the selection.
            For Each r As DataGridViewRow In .SelectedRows.Cast(Of DataGridViewRow).ToList
                .Rows.Remove(r)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Cancelling the confirmation exits before any search. The grid is found with the same
    ''' placeholder rule as Button37_Click and then cleared completely.
    ''' </summary>
    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click, Button15.Click, Button32.Click, Button107.Click, Button103.Click, Button125.Click, Button121.Click, Button101.Click, Button141.Click, Button137.Click, Button133.Click, Button129.Click, Button159.Click, Button28.Click, Button19.Click, Button163.Click, Button24.Click, Button59.Click, Button63.Click, Button87.Click, Button55.Click
        If MsgBox("确定要清空该组数据吗？", vbOKCancel) = vbCancel Then Exit Sub
        Dim dgv As New DataGridView
        For Each c As Control In CType(sender, Button).Parent.Controls
            If TypeOf c Is DataGridView Then
                dgv = c
                Exit For
            End If
        Next
        With dgv
            .Rows.Clear()
        End With
    End Sub

    ''' <summary>
    ''' Builds one row from the GroupBox's text boxes. Each visible box gives its 返回数字 result, or
    ''' "X" when that result is empty, and the parts are joined with commas. Example: results "12",
    ''' "" and "5" give "12,X,5".
    ''' </summary>
    Private Sub Button144_Click(sender As Object, e As EventArgs) Handles Button109.Click, Button105.Click
        Dim res As New List(Of String)
        Dim s As String
        Dim btn As Button = CType(sender, Button)
        Dim gb As GroupBox = btn.Parent
        Dim tes() As Control = 找控件组(gb, "TextBox58")

        ' Every control found must be a TextBox, or the assignment below fails at run time. With
        ' none found, the array is empty and the row text is "".
        Dim txts(tes.Length - 1) As TextBox
        For t As Integer = 0 To txts.Length - 1
            txts(t) = tes(t)
            If Not txts(t).Visible Then Continue For
            s = 返回数字(txts(t).Text)
            If s <> "" Then
                res.Add(s)
            Else
                res.Add("X")
            End If

        Next
        Dim cmb As ComboBox = 找控件组(gb, "ComboBox")(0)
        Dim dgv As DataGridView = 找控件(gb, "DataGridView")
        With dgv
            If 免费版 Then
                If gb.Text.Contains("胆") AndAlso .RowCount >= 5 Then
                    MsgBox(免费版本限制红球切换组数)
                    Exit Sub
                End If
            End If
            .Rows.Add(Join(res.ToArray, ","), cmb.Text, True)
            ' Hidden boxes are skipped when building the row but are still cleared here.
            For t As Integer = 0 To txts.Length - 1
                txts(t).Clear()
            Next
        End With
    End Sub

    ''' <summary>
    ''' The rows are added by OpenFileDialog2_FileOk once the user confirms the dialog.
    ''' </summary>
    Private Sub Button75_Click(sender As Object, e As EventArgs) Handles Button75.Click
        OpenFileDialog2.ShowDialog()
    End Sub
End Class
