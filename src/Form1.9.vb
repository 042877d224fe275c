' Handlers for one form's tools: a grid that collects pasted groups of numbers, grids that take
' typed or combo-box entries, file and clipboard transfer for text boxes, and a counter that ranks
' how often numbers occur. Rows in dgv交集工具 come from the clipboard and are labelled by the shared
' counter 粘贴大底数, which Button81 resets when it clears the grid. Both file dialogs are told their
' target text boxes through Tag before they open, and their FileOk handlers read them back from
' there. In 免费版, grids stop taking rows at a fixed count.
Partial Public Class Form1
	Inherits Form

	Friend WithEvents TextBox41 As TextBox

	Private Sub Button76_Click(sender As Object, e As EventArgs) Handles Button76.Click
		' In 免费版 the grid stops at 5 rows, and the counter below is not advanced when the paste is
		' refused.
		If 免费版 Then
			If dgv交集工具.RowCount >= 5 Then
				MsgBox(StringResources.StringTable.GetString(64200))
				Exit Sub
			End If
		End If

		' The clipboard text is split into entries by 返回数字数组. The entry count goes into the row,
		' and the entries are rejoined with one separator.
		Dim dgv大底 = dgv交集工具, 内容 = My.Computer.Clipboard.GetText
		Dim 注数表 As String() = 返回数字数组(True, 内容, StringResources.StringTable.GetString(64616))
		粘贴大底数 += 1
		' With CheckBox226 on, the last column records whether TextBox41's text is one of the
		' pasted entries, and a miss also turns the row red. With it off, the column is left
		' empty.
		If CheckBox226.Checked Then
			If 注数表.Contains(TextBox41.Text) Then
				' The first two cells start with the same marker that dgv交集工具_CellClick toggles.
				' The ordinal is RowCount+1 at the time of adding, so rows already in the grid
				' keep their numbers after deletions.
				dgv大底.Rows.Add(StringResources.StringTable.GetString(64322), StringResources.StringTable.GetString(64322), dgv大底.RowCount + 1, StringResources.StringTable.GetString(53692) & 粘贴大底数, Join(注数表, StringResources.StringTable.GetString(64374)), 注数表.Length, StringResources.StringTable.GetString(65044))
			Else
				dgv大底.Rows.Add(StringResources.StringTable.GetString(64322), StringResources.StringTable.GetString(64322), dgv大底.RowCount + 1, StringResources.StringTable.GetString(53692) & 粘贴大底数, Join(注数表, StringResources.StringTable.GetString(64374)), 注数表.Length, StringResources.StringTable.GetString(65050))
				dgv大底.Rows(dgv大底.RowCount - 1).DefaultCellStyle.BackColor = Color.Red
			End If
		Else
			dgv大底.Rows.Add(StringResources.StringTable.GetString(64322), StringResources.StringTable.GetString(64322), dgv大底.RowCount + 1, StringResources.StringTable.GetString(53692) & 粘贴大底数, Join(注数表, StringResources.StringTable.GetString(64374)), 注数表.Length, "")
		End If
	End Sub

	Private Sub Button77_Click(sender As Object, e As EventArgs) Handles Button77.Click
		Dim dgv大底 = dgv交集工具
		' The selected rows are taken first: removing a row can change the selection.
		For Each r As DataGridViewRow In dgv大底.SelectedRows.Cast(Of DataGridViewRow).ToList
			dgv大底.Rows.Remove(r)
		Next
	End Sub

	Private Sub Button81_Click(sender As Object, e As EventArgs) Handles Button81.Click
		' Resetting 粘贴大底数 makes the next pasted row's label count from 1 again.
		dgv交集工具.Rows.Clear()
		粘贴大底数 = 0
	End Sub

	Private Sub Button80_Click(sender As Object, e As EventArgs) Handles Button80.Click
		Try
			' Any clipboard exception is caught and dropped, so a failed copy gives no message.
			My.Computer.Clipboard.SetText(TextBox29.Text)
		Catch ex As Exception

		End Try
	End Sub

	Private Sub Button79_Click(sender As Object, e As EventArgs) Handles Button79.Click
		' Tag must be set before ShowDialog, because SaveFileDialog2_FileOk reads the text box to
		' save from Tag.
		SaveFileDialog2.Tag = TextBox29
		SaveFileDialog2.ShowDialog()
	End Sub

	Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button54.Click, Button53.Click, Button52.Click, Button48.Click, Button47.Click, Button46.Click
		Dim Button = CType(sender, Button)
		' Each of these buttons must sit in a container whose parent is a TabPage, or the cast
		' throws. The tab's text names the file loaded from under the startup folder.
		Dim TabPage = CType(Button.Parent.Parent, TabPage)
		导入条件(TabPage, Application.StartupPath & StringResources.StringTable.GetString(65056) & TabPage.Text & StringResources.StringTable.GetString(65072), True)
		调整combobox默认值(TabPage)
	End Sub

	Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click, Button57.Click, Button21.Click, Button157.Click, Button161.Click
		Dim 和值表 As New List(Of String)
		Dim Button As Button = sender '获取按钮
		Dim 分组 As GroupBox = Button.Parent
		Dim 控件组 = 找控件组(分组, StringResources.StringTable.GetString(64334))
		Dim 滤 As String
		' Every control found by 找控件组 is assigned to a TextBox slot, and three of them are cleared
		' at the end, so the group needs at least three text boxes.
		Dim txts(控件组.Length - 1) As TextBox
		For i = 0 To txts.Length - 1
			txts(i) = 控件组(i)
			滤 = 返回数字(txts(i).Text)
			' A box with no digits contributes a fixed placeholder string, so the joined value
			' always has one part per box.
			If 滤 <> "" Then
				和值表.Add(滤)
			Else
				和值表.Add(StringResources.StringTable.GetString(63866))
			End If

		Next
		Dim CB As ComboBox = 找控件组(分组, StringResources.StringTable.GetString(63846))(0)
		Dim dgv单式 As DataGridView = 找控件(分组, StringResources.StringTable.GetString(64870))
		If 免费版 Then
			' The 5-row limit applies only to groups whose title contains a given resource string,
			' and it is checked after the boxes are read, so a refused entry leaves the boxes
			' filled.
			If 分组.Text.Contains(StringResources.StringTable.GetString(41180)) Then
				If dgv单式.RowCount >= 5 Then
					MsgBox(StringResources.StringTable.GetString(64200))
					Exit Sub
				End If
			End If
		End If

		dgv单式.Rows.Add(Join(和值表.ToArray, StringResources.StringTable.GetString(64234)), CB.Text, True)
		txts(0).Clear()
		txts(1).Clear()
		txts(2).Clear()
	End Sub

	Private Sub Button165_Click(sender As Object, e As EventArgs) Handles Button165.Click, Button68.Click, Button89.Click
		Dim Button As Button = sender '获取按钮
		Dim 分组 As GroupBox = Button.Parent
		Dim txt和值 As TextBox = 找控件(分组, StringResources.StringTable.GetString(64334))
		Dim cb奖级 As ComboBox = 找控件组(分组, StringResources.StringTable.GetString(63846))(0)
		Dim dgv单式 As DataGridView = 找控件(分组, StringResources.StringTable.GetString(64870))
		If 免费版 Then
			' This single-box variant is limited to 2 rows in 免费版, not 5.
			If dgv单式.RowCount >= 2 Then
				MsgBox(StringResources.StringTable.GetString(65084))
				Exit Sub
			End If
		End If

		dgv单式.Rows.Add(Join(返回数字数组(True, txt和值.Text, StringResources.StringTable.GetString(2844)), StringResources.StringTable.GetString(64374)), cb奖级.Text, True)
		txt和值.Clear()
	End Sub

	Private Sub TextBox62_doubleClick(sender As Object, e As EventArgs) Handles TextBox55.DoubleClick, TextBox28.DoubleClick, TextBox60.DoubleClick, TextBox56.DoubleClick, TextBox59.DoubleClick, TextBox79.DoubleClick, TextBox80.DoubleClick, TextBox81.DoubleClick, TextBox78.DoubleClick, TextBox52.DoubleClick, TextBox49.DoubleClick, TextBox89.DoubleClick, TextBox88.DoubleClick, TextBox25.DoubleClick, TextBox93.DoubleClick, TextBox92.DoubleClick, TextBox91.DoubleClick, TextBox90.DoubleClick, TextBox58.DoubleClick, TextBox57.DoubleClick, TextBox65.DoubleClick, TextBox66.DoubleClick, TextBox73.DoubleClick, TextBox74.DoubleClick, TextBox87.DoubleClick, TextBox95.DoubleClick, TextBox96.DoubleClick, TextBox4.DoubleClick, TextBox5.DoubleClick, TextBox6.DoubleClick, TextBox7.DoubleClick, TextBox3.DoubleClick, TextBox26.DoubleClick, TextBox27.DoubleClick, TextBox10.DoubleClick, TextBox11.DoubleClick
		Dim 输入 = BRITEREL.快速输入0到9
		输入.tb = sender
		' Every control in GroupBox1 is cast to CheckBox, so any other control type there would
		' throw.
		For Each cc As CheckBox In 输入.GroupBox1.Controls
			cc.Visible = True
		Next
		输入.ShowDialog()
	End Sub

	Private Sub TextBox105_doubleClick(sender As Object, e As EventArgs) Handles TextBox2.DoubleClick, TextBox1.DoubleClick, TextBox105.DoubleClick
		Dim 输入 = BRITEREL.快速输入不定位两码
		输入.tb = sender
		输入.ShowDialog()
	End Sub

	Private Sub OpenFileDialog3_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog3.FileOk
		' Tag must hold two text boxes: item 0 receives the file's text and item 1 receives the
		' label plus the piece count.
		Dim tb1 As TextBox = OpenFileDialog3.Tag(0)
		tb1.Text = My.Computer.FileSystem.ReadAllText(OpenFileDialog3.FileName)
		' Because empty entries are removed, consecutive or leading separators add nothing. For
		' example, pieces A, empty, B count as 2.
		Dim d() = tb1.Text.Split(New String() {StringResources.StringTable.GetString(64374), StringResources.StringTable.GetString(65118), StringResources.StringTable.GetString(65124), StringResources.StringTable.GetString(65130), StringResources.StringTable.GetString(64798), StringResources.StringTable.GetString(65136), StringResources.StringTable.GetString(65142)}, StringSplitOptions.RemoveEmptyEntries)
		tb1 = OpenFileDialog3.Tag(1)
		tb1.Text = StringResources.StringTable.GetString(65148) & d.Length
	End Sub

	Private Sub SaveFileDialog2_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog2.FileOk
		' The selected file is overwritten rather than appended to, using the system's default
		' ANSI encoding.
		My.Computer.FileSystem.WriteAllText(SaveFileDialog2.FileName, CType(SaveFileDialog2.Tag, TextBox).Text, False, System.Text.Encoding.Default)
	End Sub

	''' <summary>
	''' Lays out entries with 每行注数 per line. For example, 5 entries with 每行注数 = 2 give "a,b" newline
	''' "c,d" newline "e,", where "," stands for the separator. An incomplete last line ends with a
	''' separator, and a full one ends with a line break.
	''' </summary>
	Private Function 返回每行几注(s As String, 每行注数 As Integer) As String
		Dim 注数表 As String() = 返回数字数组(True, s, StringResources.StringTable.GetString(64616))
		Dim sb =New Text.StringBuilder
		For i = 0 To 注数表.Length - 1
			' Declared without an initializer inside the loop, so VB keeps its value across
			' iterations rather than resetting it to zero each pass.
			Dim 计数 As Integer
			sb.Append(注数表(i))
			计数 += 1
			If 计数 >= 每行注数 Then
				sb.AppendLine()
				计数 = 0
			Else
				sb.Append(StringResources.StringTable.GetString(64374))
			End If
		Next
		Return sb.ToString
	End Function

	Private Sub Button153_Click(sender As Object, e As EventArgs) Handles Button153.Click
		Try
			' A clipboard failure is ignored and TextBox30 keeps its old text.
			TextBox30.Text = My.Computer.Clipboard.GetText
		Catch ex As Exception

		End Try
	End Sub

	Private Sub Button154_Click(sender As Object, e As EventArgs) Handles Button154.Click
		Dim 数量表() As Integer = New Integer(9) {}
		Dim 结果表(32) As String
		' Characters of this string are paired by index with 数量表, so character i labels the count
		' of digit i as long as the two stay aligned. Both are swapped together while sorting.
		Dim 排序 As Char() = StringResources.StringTable.GetString(63866).ToCharArray
		Dim sb As New Text.StringBuilder
		Dim 计数 As New Dictionary(Of String, Integer)
		Dim num As String = TextBox30.Text
		Dim t As String
		Dim k As Integer
		Try
			If RadioButton147.Checked Then
				数量表 = New Integer(9) {}
				For i = 0 To num.Length - 1
					' Only single digit characters are counted, and Val maps each one to its 0–9
					' slot.
					If IsNumeric(num(i)) Then
						数量表(Val(num(i))) += 1
					End If
				Next
				If CheckBox43.Checked Then
					For v = 0 To 排序.Length - 2
						For i = 0 To 排序.Length - 2 - v
							' Bubble sort by count, highest first. With CheckBox43 on, ties put
							' the lower character first. For example, '2' and '5' with 3 each give
							' 2 then 5, and with it off, 5 then 2.
							If 数量表(i) < 数量表(i + 1) OrElse (数量表(i) = 数量表(i + 1) AndAlso 排序(i) > 排序(i + 1)) Then
								k = 数量表(i)
								数量表(i) = 数量表(i + 1)
								数量表(i + 1) = k
								t = 排序(i)
								排序(i) = 排序(i + 1)
								排序(i + 1) = t
							End If
						Next
					Next
				Else
					For v = 0 To 排序.Length - 2
						For i = 0 To 排序.Length - 2 - v
							If 数量表(i) < 数量表(i + 1) OrElse (数量表(i) = 数量表(i + 1) AndAlso 排序(i) < 排序(i + 1)) Then
								k = 数量表(i)
								数量表(i) = 数量表(i + 1)
								数量表(i + 1) = k
								t = 排序(i)
								排序(i) = 排序(i + 1)
								排序(i + 1) = t
							End If
						Next
					Next
				End If
				If CheckBox145.Checked Then
					For i = 0 To 排序.Length - 1
						sb.Append(排序(i))
						sb.Append(StringResources.StringTable.GetString(65162))
						sb.Append(数量表(i))
						sb.Append(StringResources.StringTable.GetString(65168))
					Next
				Else
					sb.Append(排序)
				End If
			Else
				' In the other mode, whole numeric entries are counted. The dictionary is used
				' only to collect each distinct entry once, and its keys become 结果表.
				Dim list = 返回数字数组(False, num, StringResources.StringTable.GetString(1858))
				For i = 0 To list.Length - 1
					If IsNumeric(list(i)) Then
						If Not 计数.ContainsKey(list(i)) Then
							计数.Add(list(i), 0)
						End If
					End If
				Next
				结果表 = New String(计数.Count - 1) {}
				数量表 = New Integer(计数.Count - 1) {}
				计数.Keys.CopyTo(结果表, 0)
				For i = 0 To list.Length - 1
					If IsNumeric(list(i)) Then
						' The position of each entry in 结果表 picks its slot in 数量表, so the counts
						' line up with the distinct values.
						k = Array.IndexOf(结果表, list(i))
						数量表(k) += 1
					End If
				Next
				If CheckBox43.Checked Then
					For v = 0 To 结果表.Length - 2
						For i = 0 To 结果表.Length - 2 - v
							' Ties compare strings, not numbers, so "10" sorts before "9". num is
							' reused here as the swap temporary.
							If 数量表(i) < 数量表(i + 1) OrElse (数量表(i) = 数量表(i + 1) AndAlso _
																 结果表(i) > 结果表(i + 1)) Then
								k = 数量表(i)
								数量表(i) = 数量表(i + 1)
								数量表(i + 1) = k
								num = 结果表(i)
								结果表(i) = 结果表(i + 1)
								结果表(i + 1) = num
							End If
						Next
					Next
				Else
					For v = 0 To 结果表.Length - 2
						For i = 0 To 结果表.Length - 2 - v
							If 数量表(i) < 数量表(i + 1) OrElse (数量表(i) = 数量表(i + 1) AndAlso _
																 结果表(i) < 结果表(i + 1)) Then
								k = 数量表(i)
								数量表(i) = 数量表(i + 1)
								数量表(i + 1) = k
								num = 结果表(i)
								结果表(i) = 结果表(i + 1)
								结果表(i + 1) = num
							End If
						Next
					Next
				End If
				' With CheckBox145 on, each value is followed by a separator and its count.
				' Otherwise only the ranked values are listed.
				If CheckBox145.Checked Then
					For i = 0 To 结果表.Length - 1
						sb.Append(结果表(i))
						sb.Append(StringResources.StringTable.GetString(65162))
						sb.Append(数量表(i))
						sb.Append(StringResources.StringTable.GetString(65168))
					Next
				Else
					sb.Append(Join(结果表, StringResources.StringTable.GetString(64374)))
				End If
			End If
			' Any exception skips this line, so TextBox31 keeps its previous result.
			TextBox31.Text = sb.ToString
		Catch ex As Exception

		End Try
	End Sub

	Private Sub dgv交集工具_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv交集工具.CellClick
		' Row index -1 is the header, so header clicks do nothing. Only the first two columns
		' toggle between the marker Button76 writes and an empty cell.
		If e.RowIndex >= 0 AndAlso (e.ColumnIndex = 0 OrElse e.ColumnIndex = 1) Then
			If CStr(dgv交集工具(e.ColumnIndex, e.RowIndex).Value) = StringResources.StringTable.GetString(64322) Then
				dgv交集工具(e.ColumnIndex, e.RowIndex).Value = Nothing
			Else
				dgv交集工具(e.ColumnIndex, e.RowIndex).Value = StringResources.StringTable.GetString(64322)
			End If
		End If
	End Sub

End Class
