' Module1, part 1: finding, laying out and saving controls, and the values the forms share.
Partial Module Module1

    ' 4 or 5, set by the 4/5-star switch (RadioButton1_CheckedChanged).
    Public 星数 As Integer
    ' True once Form1_Load is done; the trend grid is not re-sorted before.
    Public 启动标识 As Boolean
    Public 基本号码 As New List(Of String)
    ' The 条件计算 method 过滤 and 大底参数统计 find by name, and the instance it is invoked on.
    Public rl As System.Reflection.MethodInfo
    Public dd As New 条件计算
    Public sp As String
    Public ssp() As String
    ' Every straight number of 星数 digits, from 生成直选组选各类型全集.
    Public 直选全集 As New List(Of String)
    ' The group types by count of orderings (返回直选号码类型的编号 gives the index); the all-same
    ' type is in none, as Panel2/Panel3 hold 4 and 6 bound pairs.
    Public _4星组选类型() As String = {"组24", "组12", "组6", "组4"}
    Public _5星组选类型() As String = {"组120", "组60", "组30", "组20", "组10", "组5"}
    ' Separator of the numbers in result boxes and 大底 rows (Form1.10.vb splits them on " ").
    Public VeryPDM As String = " "
    ' Caption and summary texts: the code gives none.
    Public VeryPD_numbers As String = ""
    Public VeryPD_zhushu As String = ""
    Public 补码 As String = ""
    Public 免费版本限制红球切换组数 As String = ""
    ' Line breaks: after a summary block, and between the types of a regrouped result.
    Public VeryPD__line As String = vbCrLf
    Public dis As String = vbCrLf
    Public cookies As String = ""

    ''' <summary>
    ''' Fills 直选全集 with every number of 星数 digits: "0000" … "9999" or "00000" … "99999".
    ''' </summary>
    Public Sub 生成直选组选各类型全集()
        直选全集 = Enumerable.Range(0, CInt(10 ^ 星数)).Select(Function(i) i.ToString(New String("0"c, 星数))).ToList
    End Sub

    ''' <summary>
    ''' The controls in 容器 whose type name 类型 begins with: a type name ("CheckBox"), one with
    ''' 组 ("NumericUpDown组") or a default control name ("DataGridView1", "TextBox58" → every
    ''' TextBox). 递归 also looks inside the children. Each level comes in reading order (top to
    ''' bottom, then left to right), since 过滤 gives roles by position (min then max, the force box
    ''' last). No 容器 gives none.
    ''' </summary>
    Public Function 找控件组(ByVal 递归 As Boolean, ByVal 容器 As Control, ByVal 类型 As String) As Control()
        Dim r As New List(Of Control)
        If 容器 Is Nothing Then Return r.ToArray
        For Each c As Control In 容器.Controls.Cast(Of Control).OrderBy(Function(x) x.Top).ThenBy(Function(x) x.Left)
            If 类型.StartsWith(c.GetType.Name, StringComparison.Ordinal) Then r.Add(c)
            If 递归 Then r.AddRange(找控件组(True, c, 类型))
        Next
        Return r.ToArray
    End Function

    ''' <summary>
    ''' As 找控件组 on the direct children only.
    ''' </summary>
    Public Function 找控件组(ByVal 容器 As Control, ByVal 类型 As String) As Control()
        Return 找控件组(False, 容器, 类型)
    End Function

    ''' <summary>
    ''' The first of 找控件组(容器, 类型), or Nothing.
    ''' </summary>
    Public Function 找控件(ByVal 容器 As Control, ByVal 类型 As String) As Control
        Return 找控件组(False, 容器, 类型).FirstOrDefault
    End Function

    ' The check boxes 摆控件 has made, so a second call can take its earlier ones away.
    Private 摆好的 As New List(Of Control)

    ''' <summary>
    ''' Puts one CheckBox per item of 项 into 容器, 宽 x 高 each, in rows from (左, 上) that wrap at
    ''' the container's width, in place of the ones an earlier call put there. The boxes go at the
    ''' end of 容器.Controls; 后 (the control they follow) changes nothing in that order.
    ''' </summary>
    Public Sub 摆控件(ByVal 容器 As Control, ByVal 左 As Integer, ByVal 上 As Integer, ByVal 宽 As Integer, ByVal 高 As Integer, ByVal 项 As List(Of String), ByVal 后 As Control)
        For Each c In 摆好的.Where(Function(k) k.Parent Is 容器).ToList
            摆好的.Remove(c)
            c.Dispose()
        Next
        Dim x As Integer = 左, y As Integer = 上
        For Each s In 项
            If x + 宽 > 容器.Width Then x = 左 : y += 高
            Dim cb As New CheckBox With {.Text = s, .Location = New Point(x, y), .Size = New Size(宽, 高)}
            容器.Controls.Add(cb)
            摆好的.Add(cb)
            x += 宽
        Next
    End Sub

    ''' <summary>
    ''' A picture of 控件's size with 文字 written on it in 颜色, in the control's font.
    ''' </summary>
    Public Function 画字(ByVal 控件 As Control, ByVal 文字 As String, ByVal 颜色 As Color) As Image
        Dim bmp As New Bitmap(控件.Width, 控件.Height)
        Using g = Graphics.FromImage(bmp), b As New SolidBrush(颜色)
            g.DrawString(文字, 控件.Font, b, 0, 0)
        End Using
        Return bmp
    End Function

    ' The input controls 保存条件 keeps, by exact type name.
    Private ReadOnly 条件类型() As String = {"CheckBox", "RadioButton", "NumericUpDown", "ComboBox", "TextBox", "DataGridView"}

    ''' <summary>
    ''' Each input control under 容器 by key: its Name where that is set and unique under 容器,
    ''' else "#" and its index path ("#3.0.12"). Read-only boxes and grids are left out, and so are
    ''' Form1's RadioButton1/2, which switch 星数 (each 星数 has its own file).
    ''' </summary>
    Private Function 条件控件(ByVal 容器 As Control) As Dictionary(Of String, Control)
        Dim 全部 As New List(Of KeyValuePair(Of String, Control))
        收集(容器, "#", 全部)
        Dim 名数 = 全部.Where(Function(p) p.Value.Name <> "").GroupBy(Function(p) p.Value.Name).ToDictionary(Function(g) g.Key, Function(g) g.Count)
        Dim r As New Dictionary(Of String, Control)
        For Each p In 全部
            Dim c As Control = p.Value
            If Not 条件类型.Contains(c.GetType.Name) Then Continue For
            If TypeOf c Is TextBox AndAlso CType(c, TextBox).ReadOnly Then Continue For
            If TypeOf c Is DataGridView AndAlso CType(c, DataGridView).ReadOnly Then Continue For
            Dim f = TryCast(c.FindForm, Form1)
            If f IsNot Nothing AndAlso (c Is f.RadioButton1 OrElse c Is f.RadioButton2) Then Continue For
            r(If(c.Name <> "" AndAlso 名数(c.Name) = 1, c.Name, p.Key)) = c
        Next
        Return r
    End Function

    Private Sub 收集(ByVal 容器 As Control, ByVal 路径 As String, ByVal 全部 As List(Of KeyValuePair(Of String, Control)))
        For i As Integer = 0 To 容器.Controls.Count - 1
            Dim k As String = 路径 & If(路径 = "#", "", ".") & i
            全部.Add(New KeyValuePair(Of String, Control)(k, 容器.Controls(i)))
            收集(容器.Controls(i), k, 全部)
        Next
    End Sub

    ' One field of a line: tab, line breaks and \ written as \t, \r, \n and \\.
    Private Function 编码(ByVal o As Object) As String
        Return CStr(If(o, "")).Replace("\", "\\").Replace(vbTab, "\t").Replace(vbCr, "\r").Replace(vbLf, "\n")
    End Function

    Private Function 解码(ByVal s As String) As String
        Return Regex.Replace(s, "\\(.)", Function(m) If(m.Groups(1).Value = "t", vbTab, If(m.Groups(1).Value = "r", vbCr, If(m.Groups(1).Value = "n", vbLf, m.Groups(1).Value))))
    End Function

    ''' <summary>
    ''' Writes the state of 容器's input controls to 文件 (UTF-8, its folder made when missing), one
    ''' line each: key, type name, value, tab-separated. A grid writes a line "key DataGridView"
    ''' and then a line "key Row cell cell …" per row. The Boolean changes nothing in this format.
    ''' </summary>
    Public Sub 保存条件(ByVal 容器 As Control, ByVal 文件 As String, ByVal 标志 As Boolean)
        Dim sb As New StringBuilder
        For Each p In 条件控件(容器)
            Dim c As Control = p.Value
            Dim 值 As String
            Select Case c.GetType.Name
                Case "CheckBox" : 值 = CType(c, CheckBox).Checked.ToString
                Case "RadioButton" : 值 = CType(c, RadioButton).Checked.ToString
                Case "NumericUpDown" : 值 = CType(c, NumericUpDown).Value.ToString(Globalization.CultureInfo.InvariantCulture)
                Case "DataGridView"
                    sb.Append(编码(p.Key) & vbTab & "DataGridView" & vbCrLf)
                    For Each row As DataGridViewRow In CType(c, DataGridView).Rows
                        If row.IsNewRow Then Continue For
                        sb.Append(编码(p.Key) & vbTab & "Row")
                        For Each cell As DataGridViewCell In row.Cells
                            sb.Append(vbTab & 编码(cell.Value))
                        Next
                        sb.Append(vbCrLf)
                    Next
                    Continue For
                Case Else : 值 = c.Text
            End Select
            sb.Append(编码(p.Key) & vbTab & c.GetType.Name & vbTab & 编码(值) & vbCrLf)
        Next
        Dim 目录 As String = Path.GetDirectoryName(Path.GetFullPath(文件))
        If Not Directory.Exists(目录) Then Directory.CreateDirectory(目录)
        File.WriteAllText(文件, sb.ToString, Encoding.UTF8)
    End Sub

    ''' <summary>
    ''' Sets 容器's input controls from a file 保存条件 wrote. Controls the file does not name keep
    ''' their state, lines whose control is gone or of another type are passed over, and a missing
    ''' file changes nothing. A grid row gets as many cells as the grid has columns.
    ''' </summary>
    Public Sub 导入条件(ByVal 容器 As Control, ByVal 文件 As String, ByVal 标志 As Boolean)
        If Not File.Exists(文件) Then Exit Sub
        Dim 控件 = 条件控件(容器)
        For Each 行 In File.ReadAllLines(文件, Encoding.UTF8)
            Dim f() As String = 行.Split(vbTab)
            If f.Length < 2 OrElse Not 控件.ContainsKey(解码(f(0))) Then Continue For
            Dim c As Control = 控件(解码(f(0)))
            Dim 值 As String = If(f.Length > 2, 解码(f(2)), "")
            Select Case f(1)
                Case "DataGridView", "Row"
                    If Not TypeOf c Is DataGridView Then Continue For
                    Dim g = CType(c, DataGridView)
                    If f(1) = "DataGridView" Then g.Rows.Clear() : Continue For
                    Dim 格(Math.Min(f.Length - 2, g.ColumnCount) - 1) As Object
                    If 格.Length = 0 Then Continue For
                    For i As Integer = 0 To 格.Length - 1
                        格(i) = 解码(f(i + 2))
                        If TypeOf g.Columns(i) Is DataGridViewCheckBoxColumn Then 格(i) = If(CStr(格(i)) = "", Nothing, CObj(CBool(格(i))))
                    Next
                    g.Rows.Add(格)
                Case Else
                    If c.GetType.Name <> f(1) Then Continue For
                    Select Case f(1)
                        Case "CheckBox" : CType(c, CheckBox).Checked = CBool(值)
                        Case "RadioButton" : CType(c, RadioButton).Checked = CBool(值)
                        Case "NumericUpDown" : CType(c, NumericUpDown).Value = Decimal.Parse(值, Globalization.CultureInfo.InvariantCulture)
                        Case Else : c.Text = 值
                    End Select
            End Select
        Next
    End Sub

    ''' <summary>
    ''' What the close keeps beside the conditions: Form1's state as the scratch file TJ_ls.sai,
    ''' which Button44 loads back.
    ''' </summary>
    Public Sub 保存数据()
        保存条件(Form1, Application.StartupPath & "\" & "TJ_ls.sai", True)
    End Sub

End Module
